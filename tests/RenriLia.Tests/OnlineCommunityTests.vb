' Online members, member app, community and boards: board articles (one with an
' attachment over FTP, uploaded and downloaded again), a comment, a private memo in a group, an
' online notice, an album and a home page gallery photo (both uploaded over FTP), through the program's own windows against the server stand-in and a local FTP
' server (Debian's vsftpd, run here on a free port of 127.0.0.1 in a temp folder).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Tests in one xUnit collection share its fixture instance and are not run in parallel with each
''' other. That matters here because they change process-wide state such as the program's FTP
''' settings and the signed-in session.
''' </summary>
<Collection("Program")>
Public Class OnlineCommunityTests
    Private ReadOnly fixture As ServerFixture

    ''' <summary>
    ''' xUnit passes in the collection's shared ServerFixture.
    ''' </summary>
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

    ''' <summary>
    ''' Pumps messages in 200 ms slices while the worker is busy, for at most 10 s. The Do loop
    ''' always pumps once, so a load started by the click just before still gets dispatched. For
    ''' example, a load that ends after 450 ms gives pumps ending at 200, 400 and 600 ms, and the
    ''' loop exits after the third. The final 300 ms pump lets the completion handlers fill the list
    ''' on the UI thread. A timeout does not fail here; callers check the outcome themselves.
    ''' </summary>
    Private Shared Sub WaitWorker(worker As ComponentModel.BackgroundWorker)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While worker.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dialogs.Pump(300)
    End Sub

    ' Runs vsftpd on a free port with anonymous uploads into a temp folder, as start.sh does, and
    ' points the program's FTP settings at it (the stand-in hands out start.sh's port); its folder
    ' is the one whose files the server stand-in serves to the program's file addresses.
    Friend Class LocalFtp
        Implements IDisposable
        ''' <summary>
        ''' This is the same folder that ServerFixture exposes, so files uploaded here are the ones
        ''' the program later fetches back. Dispose deletes the whole folder, so each LocalFtp
        ''' begins from an empty tree.
        ''' </summary>
        Public ReadOnly Root As String = ServerFixture.FtpRoot
        Private ReadOnly ftpd As Process
        ''' <summary>
        ''' Holds the previous FTP host at index 0 and the port as text at index 1, so that Dispose
        ''' can put both back.
        ''' </summary>
        Private ReadOnly strOld() As String

        Public Sub New()
            ' "ftp" becomes the anonymous root that uploads land in. "empty" is the folder given
            ' to the daemon as its secure chroot directory, which must exist before the daemon
            ' starts.
            Directory.CreateDirectory(Path.Combine(Root, "ftp"))
            Directory.CreateDirectory(Path.Combine(Root, "empty"))
            ' Binding to port 0 lets the OS pick a free port. The listener is stopped at once so
            ' the daemon can bind that same number.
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
                "secure_chroot_dir=" & Path.Combine(Root, "empty"), "seccomp_sandbox=NO", "xferlog_enable=NO", "utf8_filesystem=YES"}) & vbLf)
            ' Started without the shell so the Process object tracks the daemon itself, with the
            ' config file path as its only argument. Because of background=NO, Kill in Dispose
            ' stops the server.
            ftpd = Process.Start(New ProcessStartInfo("/usr/sbin/vsftpd", strConf) With {.UseShellExecute = False})
            ' Readiness probe: up to 50 connection attempts 100 ms apart, about 5 s in all. The
            ' first connect that succeeds proves the daemon is listening. If none succeeds, the
            ' loop just ends, and the later FTP steps are what fail.
            For i As Integer = 1 To 50
                Try
                    Using New TcpClient("127.0.0.1", intPort)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            ' The program's FTP settings are initialised before they are saved, so the pair
            ' restored later is the one they held after their own setup.
            VARS_FTP.initFtpInfo()
            strOld = {VARS_FTP.FtpHostname, CStr(VARS_FTP.FtpPort)}
            VARS_FTP.FtpHostname = "127.0.0.1"
            ' From here on, every program upload and download goes to the local daemon on the
            ' chosen port.
            VARS_FTP.FtpPort = intPort
        End Sub

        ''' <summary>
        ''' The settings are restored first, so later tests see them even if stopping the daemon or
        ''' deleting its folder goes wrong. An IOException from the delete, such as a file still
        ''' held open, is ignored so cleanup never fails the test.
        ''' </summary>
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

    <Fact>
    Public Sub BoardArticlesCommentAndGroupMemoShowInTheirLists()
        ' Each test signs in itself, because tests may leave another account logged in.
        Session.SignIn()
        ' The tag is "OC" plus the first six hex digits of a new GUID, for example "OC3f9a1c".
        ' Every name made in this run starts with it, so its rows can be picked out from rows left
        ' by earlier runs on the same server.
        Dim strTag As String = "OC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The attachment keeps a fixed file name inside a folder named after the tag. The folder
        ' is removed at the end of the test.
        Dim strFile As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), strTag)).FullName, "견적서.txt")
        ' Per its use in these tests, the action registered with Fill for a window type runs on
        ' that window when it appears, and Seen collects the messages shown meanwhile. LocalFtp's
        ' Dispose puts the FTP settings back when the block ends.
        Using ftp As New LocalFtp(), ans As New ReserveTests.Answers()
            ' A board, through the board list's own Add dialog.
            Dim cat As New frmBoardCategoryAdd()
            ' The window is shown modelessly, so the test drives it and then reads its
            ' DialogResult. OK means the board was saved.
            cat.Show()
            Dialogs.Pump(200)
            cat.txtCategoryName.Text = strTag & " 자유게시판"
            Dialogs.Click(cat.btnOk)
            Dialogs.Pump(200)
            Assert.Equal(DialogResult.OK, cat.DialogResult)
            cat.Dispose()

            ' The content includes the tag, so the uploaded copy can later be found under the FTP
            ' root by comparing contents.
            File.WriteAllText(strFile, "견적 " & strTag)

            ' Two articles: the second with an attachment.
            For i As Integer = 1 To 2
                ' A new window is made on each pass. Only the second pass gets an attachment, so
                ' the list can tell the two articles apart by the attachment mark.
                Dim add As New frmBoardArticleAdd(0, Nothing)
                add.Show()
                Dialogs.Pump(300)
                ' Picks the combo entry whose text matches the new board's name.
                ReserveTests.SelectText(add.cboBoardCategory, strTag & " 자유게시판")
                add.txtBoardTitle.Text = strTag & " 글" & i
                add.txtBoardContents.Text = "내용 " & i
                If i = 2 Then
                    ' The file as the window's file picker hands it on (Mono's picker can't be
                    ' driven reliably from a test).
                    add.txtBoardImageFile.Text = Path.GetFileName(strFile)
                    ' The box shows only the file name, while its Tag carries the full path that
                    ' the upload reads.
                    add.txtBoardImageFile.Tag = strFile
                    ' These private fields are set directly to what the picker would leave: the
                    ' attach flag is on and the size is the file's length in bytes. Without them,
                    ' the OK path would not see a new attachment to upload.
                    Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                    GetType(frmBoardArticleAdd).GetField("blnNewAttachTF", flags).SetValue(add, True)
                    GetType(frmBoardArticleAdd).GetField("intDocFileSize", flags).SetValue(add, CInt(New FileInfo(strFile).Length))
                End If
                Dialogs.Click(add.btnOk)
                ' The longer pump gives the save and the FTP upload time to finish before the
                ' result is read.
                Dialogs.Pump(500)
                Assert.Equal(DialogResult.OK, add.DialogResult)
                add.Dispose()
            Next

            ' The argument picks the tab the list opens on.
            Dim list As New ucCommunityList("tabBoard")
            Dim host As Form = fnHost(list)
            ' The list loads in the background; wait for it as a user would.
            Dim titles As List(Of String)
            ' One WaitWorker can end before both new rows are in the list, so the list is read
            ' again after each wait. This continues until two rows starting with the tag appear or
            ' 15 s pass.
            Dim swList As Stopwatch = Stopwatch.StartNew()
            Do
                WaitWorker(list.BackgroundWorker1)
                titles = list.lvBoard.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(1).Text).ToList()
            Loop While titles.Where(Function(t) t.StartsWith(strTag)).Count() < 2 AndAlso swList.ElapsedMilliseconds < 15000
            Assert.Contains(strTag & " 글1", titles)
            Assert.Contains(strTag & " 글2", titles)
            ' Column 1 holds the title and column 2 the attachment mark, which is "@" for the
            ' article that was given a file.
            Dim item As ListViewItem = list.lvBoard.Items.Cast(Of ListViewItem)().First(Function(it) it.SubItems(1).Text = strTag & " 글2")
            Assert.Equal("@", item.SubItems(2).Text)
            ReserveTests.TryShot("online-board")
            ' Selecting the row makes it the article that btnBoardDetail opens.
            item.Selected = True
            Dialogs.Pump(200)

            ' The article's detail: comment on it, and download its attachment.
            ' Its detail, as the list opens it: comment on it, and download its attachment.
            Dim comments As New List(Of String)
            ' Runs inside the detail window: posts one comment and pumps so the comment panel
            ' reloads. It then copies the texts of the ucComment controls into the outer list and
            ' closes the window with OK. The outer list is checked after the list window is gone.
            ans.Fill(GetType(frmBoardArticleDetail)) = Sub(f)
                                                           Dim detail As frmBoardArticleDetail = CType(f, frmBoardArticleDetail)
                                                           detail.txtCommentText.Text = strTag & " 댓글"
                                                           Dialogs.Click(detail.btnCommentAdd)
                                                           Dialogs.Pump(300)
                                                           ReserveTests.TryShot("online-detail")
                                                           comments.AddRange(detail.pnlCommentList.Controls.OfType(Of ucComment)().Select(Function(c) c.txtCommentContents.Text))
                                                           detail.DialogResult = DialogResult.OK
                                                       End Sub
            ' Opens the selected article's detail, which the action registered for the detail
            ' window then drives.
            Dialogs.Click(list.btnBoardDetail)
            Dialogs.Pump(500)
            ' The board counts its two articles; a search by title finds the second alone, its
            ' comment counted.
            Assert.Contains(list.lvBoardDiv.Items.Cast(Of ListViewItem)(), Function(it) it.Text = strTag & " 자유게시판" AndAlso it.SubItems(1).Text = "(2)")
            list.txtBoardKeyword.Text = strTag & " 글2"
            Dialogs.Click(list.btnBoardSearch)
            ' The same stopwatch is reused to time the search with a fresh 15 s limit.
            swList.Restart()
            Do
                WaitWorker(list.BackgroundWorker1)
                ' Each row becomes "title/column 6", and column 6 holds the comment count. The
                ' expected single entry "글2/1" means the search found only the second article and
                ' counted its one comment.
                titles = list.lvBoard.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(1).Text & "/" & it.SubItems(6).Text).ToList()
            Loop Until titles.SequenceEqual({strTag & " 글2/1"}) OrElse swList.ElapsedMilliseconds > 15000
            Assert.Equal({strTag & " 글2/1"}, titles)
            ' The host is disposed before the remaining asserts, so a failed assert does not leave
            ' the window open.
            host.Dispose()
            Assert.Equal({strTag & " 댓글"}, comments)
            ' The upload's folder layout is not fixed here, so every file under the FTP root is
            ' searched for one whose text equals the source file's text.
            Assert.Contains(Directory.GetFiles(ftp.Root, "*", SearchOption.AllDirectories), Function(f) File.ReadAllText(f) = File.ReadAllText(strFile))

            ' A private memo in a group of its own, through the memo tab's group list and Add.
            ans.Fill(GetType(frmPrivateMemoGroupAdd)) = Sub(f)
                                                            ' Runs when the group list's Add opens this window:
                                                            ' it names the group and saves it.
                                                            CType(f, frmPrivateMemoGroupAdd).txtMemoGroupName.Text = strTag & " 거래처"
                                                            Dialogs.Click(CType(f, frmPrivateMemoGroupAdd).btnOk)
                                                        End Sub
            ' Each window is closed only once what it was asked for is there (a loaded machine
            ' stretches every step).
            ans.Fill(GetType(frmPrivateMemoGroupList)) = Sub(f)
                                                             ' Adds the group through its own Add button, which
                                                             ' opens the window handled above. It then waits up
                                                             ' to 15 s for the group's row, since closing the
                                                             ' list earlier could end the step before the group
                                                             ' is saved.
                                                             Dim groups As frmPrivateMemoGroupList = CType(f, frmPrivateMemoGroupList)
                                                             Dialogs.Click(groups.btnMemoGroupAdd)
                                                             Dim sw As Stopwatch = Stopwatch.StartNew()
                                                             Do
                                                                 Dialogs.Pump(100)
                                                             Loop Until groups.lvMemoGroup.Items.Cast(Of ListViewItem)().Any(Function(it) it.Text = strTag & " 거래처") OrElse sw.ElapsedMilliseconds > 15000
                                                             f.DialogResult = DialogResult.OK
                                                         End Sub
            ' The group combo may still be filling, so the selection is retried every 100 ms until
            ' the combo shows the new group or 15 s pass. After that, the memo text is entered and
            ' saved.
            ans.Fill(GetType(frmPrivateMemoAdd)) = Sub(f)
                                                       Dim memo As frmPrivateMemoAdd = CType(f, frmPrivateMemoAdd)
                                                       Dim sw As Stopwatch = Stopwatch.StartNew()
                                                       Do
                                                           ReserveTests.SelectText(memo.cboMemoGroup, strTag & " 거래처")
                                                           If memo.cboMemoGroup.Text = strTag & " 거래처" OrElse sw.ElapsedMilliseconds > 15000 Then Exit Do
                                                           Dialogs.Pump(100)
                                                       Loop
                                                       memo.txtMemoContents.Text = strTag & " 납품일 확인"
                                                       Dialogs.Click(memo.btnOk)
                                                   End Sub
            ' A new list on the memo tab. The board list's host was disposed above, and both
            ' variables are reused.
            list = New ucCommunityList("tabMemo")
            host = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            ' The group window opens first, so the group exists before btnMemoAdd opens the memo
            ' window that selects it.
            Dialogs.Click(list.btnMemoGroup)
            Dialogs.Click(list.btnMemoAdd)
            ' The list reloads after the memo window's OK, in the background; a reload asked for
            ' while a load still runs is dropped (update_list only cancels it), so once the list is
            ' idle without the memo, it is refreshed with its own button, as a user would.
            Dim memoRow As ListViewItem
            ' Allows 30 s, twice the usual limit, because this wait may include a manual refresh
            ' after a reload that was dropped.
            Dim swMemo As Stopwatch = Stopwatch.StartNew()
            Do
                WaitWorker(list.BackgroundWorker1)
                ' The count check skips rows with fewer than three cells, whose index 2 would
                ' throw. Column 2 holds the memo text.
                memoRow = list.lvMemo.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(it) it.SubItems.Count > 2 AndAlso it.SubItems(2).Text = strTag & " 납품일 확인")
                ' Refresh is clicked only when no load is running, because a request made during a
                ' load would be dropped.
                If memoRow Is Nothing AndAlso Not list.BackgroundWorker1.IsBusy Then Dialogs.Click(list.btnMemoRefresh)
            Loop While memoRow Is Nothing AndAlso swMemo.ElapsedMilliseconds < 30000
            ' On timeout, the message lists every window seen and every row, with cells joined by
            ' "/", to show what the list held instead.
            Assert.True(memoRow IsNot Nothing, "memo not listed; windows: " & String.Join(" | ", ans.Seen) &
                        "; rows: " & String.Join(" | ", list.lvMemo.Items.Cast(Of ListViewItem)().Select(Function(it) String.Join("/", it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(si) si.Text)))))
            ' Column 1 holds the memo's group name.
            Assert.Equal(strTag & " 거래처", memoRow.SubItems(1).Text)
            ReserveTests.TryShot("online-memo")
            host.Dispose()
            ' The completion message that the memo window shows on saving.
            Assert.Contains(ans.Seen, Function(s) s.Contains("메모 등록이 완료되었습니다"))
        End Using
        ' Runs after LocalFtp is disposed, so it removes only the local attachment folder.
        Directory.Delete(Path.GetDirectoryName(strFile), True)
    End Sub
    ' Waits for the list's background loads until the condition holds (15 s at most).
    Private Shared Function fnWaitFor(worker As ComponentModel.BackgroundWorker, cond As Func(Of Boolean)) As Boolean
        ' Each pass waits out at least one WaitWorker, which takes about half a second or more.
        ' The condition is checked once more when the function returns, so the result is true only
        ' if it still holds at the end, and false after 15 s without it.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            WaitWorker(worker)
        Loop Until cond() OrElse sw.ElapsedMilliseconds > 15000
        Return cond()
    End Function

    <Fact>
    Public Sub OnlineNoticeAlbumAndGalleryShowInTheirLists()
        Session.SignIn()
        ' Same tag scheme as above, so this run's notice, album and photo are found by name.
        Dim strTag As String = "OC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim strTitle As String = strTag & " 휴무 안내"
        Dim strJpg As String = Path.Combine(Path.GetTempPath(), strTag & ".jpg")
        ' A 1200 by 800 blank image in a 3:2 ratio. Scaled down to 900 wide, it should be 800 ×
        ' 900 / 1200 = 600 high, which is checked after the album upload.
        Using bmp As New Drawing.Bitmap(1200, 800)
            bmp.Save(strJpg, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Using ftp As New LocalFtp(), ans As New ReserveTests.Answers()
            ' Fills in a notice title and body and saves them.
            ans.Fill(GetType(frmOnlineNoticeAdd)) = Sub(f)
                                                        Dim add As frmOnlineNoticeAdd = CType(f, frmOnlineNoticeAdd)
                                                        add.txtNoticeTitle.Text = strTitle
                                                        add.txtNoticeContents.Text = "이번 주 일요일은 쉽니다."
                                                        Dialogs.Click(add.btnOk)
                                                    End Sub
            ' A new shop has no member-app setting: the screen says so and opens the setting, where
            ' the app is chosen and turned on with its album; then its notice tab takes a new
            ' notice, and its album tab an album of one photo (as the window's picker adds it).
            ans.Fill(GetType(frmOnlineMemberAppConfig)) = Sub(f)
                                                              ' Picks the first member app by its text and turns
                                                              ' on both the app and its album. Without the album
                                                              ' switch, the album tab could not take the album
                                                              ' added below.
                                                              Dim cfg As frmOnlineMemberAppConfig = CType(f, frmOnlineMemberAppConfig)
                                                              ReserveTests.SelectText(cfg.cboAppDivKey, "회원앱 1")
                                                              cfg.chkAppUseTF.Checked = True
                                                              cfg.chkUseAlbumTF.Checked = True
                                                              Dialogs.Click(cfg.btnOk)
                                                          End Sub
            ' The photo row is built as the window's picker would build it. The text is "1" with
            ' image index 0, the Tag is the full path that the upload reads, and one subitem holds
            ' the file name.
            ans.Fill(GetType(frmOnlineAlbumAdd)) = Sub(f)
                                                       Dim album As frmOnlineAlbumAdd = CType(f, frmOnlineAlbumAdd)
                                                       album.txtAlbumName.Text = strTag & " 가을 소풍"
                                                       album.txtAlbumContents.Text = "소풍 사진"
                                                       album.lvAlbumPhoto.Items.Add("1", 0).Tag = strJpg
                                                       album.lvAlbumPhoto.Items(0).SubItems.Add(Path.GetFileName(strJpg))
                                                       Dialogs.Click(album.btnOk)
                                                   End Sub
            Dim list As New ucOnlineList()
            Dim host As Form = fnHost(list)
            ' The first load finds no member-app setting. The resulting message and the setting
            ' window both appear during this wait.
            WaitWorker(list.BackgroundWorker1)
            Assert.Contains(ans.Seen, Function(s) s.Contains("설정을 완료하여 주세요"))
            ' Switching tabs starts the notice tab's own load, which is waited out before the add
            ' button is checked and used.
            list.TabControl1.SelectedTab = list.tabNotice
            WaitWorker(list.BackgroundWorker1)
            Assert.True(list.btnNoticeAdd.Enabled)
            Dialogs.Click(list.btnNoticeAdd)
            ' Column 1 of the notice list holds the title.
            Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvNotice.Items.Cast(Of ListViewItem)().Any(Function(it) it.SubItems(1).Text = strTitle)))
            ReserveTests.TryShot("online-notice")
            Assert.Contains(ans.Seen, Function(s) s.Contains("공지사항 작성이 완료되었습니다"))
            ' Confirms that the setting window shown during the first load was saved.
            Assert.Contains(ans.Seen, Function(s) s.Contains("회원앱 설정이 완료되었습니다"))

            ' The album is listed with its photo count; its photo is uploaded at most 900 wide.
            list.TabControl1.SelectedTab = list.tabAlbum
            WaitWorker(list.BackgroundWorker1)
            Dialogs.Click(list.btnAlbumAdd)
            ' Column 1 is the album name and column 2 its photo count, so "1" means the single
            ' photo was recorded.
            Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvAlbum.Items.Cast(Of ListViewItem)().Any(Function(it) it.SubItems(1).Text = strTag & " 가을 소풍" AndAlso it.SubItems(2).Text = "1")))
            ReserveTests.TryShot("online-album")
            host.Dispose()
            ' Single fails if the album folder holds no JPEG or more than one. The folder starts
            ' empty because Root is deleted when each LocalFtp is disposed.
            Dim strUploaded As String = Directory.GetFiles(Path.Combine(ftp.Root, "ftp", "album"), "*.jpg", SearchOption.AllDirectories).Single()
            ' The image is disposed before leaving the block, because FromFile holds the file open
            ' and would block the folder delete.
            Using img As Drawing.Image = Drawing.Image.FromFile(strUploaded)
                ' 1200 by 800 comes back as 900 by 600, so both sides were scaled by the same
                ' factor.
                Assert.Equal({900, 600}, {img.Width, img.Height})
            End Using

            ' A home page gallery photo, from the system settings' gallery: uploaded as picked.
            ans.Fill(GetType(frmVitaHomeGalleryAdd)) = Sub(f)
                                                           ' The Tag carries the full path and the private
                                                           ' attach flag marks a new file, just as the picker
                                                           ' would leave them, so OK uploads the image.
                                                           Dim gallery As frmVitaHomeGalleryAdd = CType(f, frmVitaHomeGalleryAdd)
                                                           gallery.txtGalleryTitle.Text = strTag & " 매장 전경"
                                                           gallery.txtGalleryFileName.Text = Path.GetFileName(strJpg)
                                                           gallery.txtGalleryFileName.Tag = strJpg
                                                           GetType(frmVitaHomeGalleryAdd).GetField("blnNewAttachTF", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(gallery, True)
                                                           Dialogs.Click(gallery.btnOk)
                                                       End Sub
            ' The system settings window is shown modelessly. Its gallery Add opens the gallery
            ' window that the registered action drives.
            Dim sys As New frmConfigSystem()
            sys.Show()
            Dialogs.Pump(300)
            Dialogs.Click(sys.btnGalleryAdd)
            Dialogs.Pump(300)
            ' The gallery list's first column holds the photo's title.
            Assert.Contains(sys.lvGallery.Items.Cast(Of ListViewItem)(), Function(it) it.Text = strTag & " 매장 전경")
            sys.Dispose()
            ' Unlike the album photo, the gallery copy must be byte-for-byte the source, so the
            ' 1200-wide image is uploaded unscaled.
            Assert.Equal(File.ReadAllBytes(strJpg), File.ReadAllBytes(Directory.GetFiles(Path.Combine(ftp.Root, "ftp", "gallery"), "*.jpg", SearchOption.AllDirectories).Single()))
        End Using
        ' The temp image is deleted only after the block, once the daemon and its folder are gone.
        File.Delete(strJpg)
    End Sub

    <Fact>
    Public Sub FriendAddedFromTheFriendsListShowsAsItsTile()
        Session.SignIn()
        Dim strTag As String = "OC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intMember As Integer
        Using New Dialogs()
            ' Two members with distinct names and phone numbers. Only the first one's key is kept,
            ' because the second is found through the member search.
            intMember = ReserveTests.fnAddMember(strTag & " 가", "01011112222")
            ReserveTests.fnAddMember(strTag & " 나", "01033334444")
        End Using
        ' The add tile opens the relation window: the other member is found through the member
        ' search and a relation chosen from the service's list.
        Using ans As New ReserveTests.Answers()
            ' Searches for the second member, selects the first result and confirms. Items(0)
            ' throws if the search returned nothing.
            ans.Fill(GetType(frmMemberSearch)) = Sub(f)
                                                     Dim search As frmMemberSearch = CType(f, frmMemberSearch)
                                                     search.txtKeyword.Text = strTag & " 나"
                                                     Dialogs.Click(search.btnSearch)
                                                     search.lvMember.Items(0).Selected = True
                                                     Dialogs.Click(search.btnOk)
                                                 End Sub
            ' The select button opens the search window handled above. If the relation is not in
            ' the list, the window is cancelled instead of saved, so the tile assert below fails
            ' with what the list actually shows.
            ans.Fill(GetType(frmMemberFriendAdd)) = Sub(f)
                                                        Dim add As frmMemberFriendAdd = CType(f, frmMemberFriendAdd)
                                                        Dialogs.Click(add.btnMemberSelect)
                                                        ReserveTests.SelectText(add.cboRelationship, "자녀")
                                                        If add.cboRelationship.SelectedIndex < 0 Then add.DialogResult = DialogResult.Cancel : Return
                                                        Dialogs.Click(add.btnOk)
                                                    End Sub
            Dim friends As New ucFriendsList()
            Dim host As Form = fnHost(friends)
            ' Loads this member's friends. The member has none yet, so the panel holds only one
            ' tile, and Single checks that before its label is clicked.
            friends.fnSetMemberKey(intMember)
            Dialogs.Click(friends.pnlMemberFriends.Controls.OfType(Of ucFriendItem)().Single().lblMemberName)
            ' After saving, there are two tiles in order: the friend labelled with relation and
            ' name, then the add tile.
            Assert.Equal({"자녀 " & strTag & " 나", "관계 등록"}, friends.pnlMemberFriends.Controls.OfType(Of ucFriendItem)().Select(Function(t) t.lblMemberName.Text))
            host.Dispose()
        End Using
    End Sub

    ' Fills and clicks a window shown as its caller shows it (non-modal here); answers its result.
    Private Shared Function fnOk(frm As frm00ShowDialog, fill As Action) As DialogResult
        frm.Show()
        Dialogs.Pump(300)
        fill()
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(300)
        Dim result As DialogResult = frm.DialogResult
        frm.Dispose()
        Return result
    End Function

    <Fact>
    Public Sub WindowsRefuseWhatTheyLackWithTheirOwnMessage()
        Session.SignIn()
        Dim strTag As String = "OC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using dialogs As New Dialogs()
            Dim cat As New frmBoardCategoryAdd()
            ' The board must exist so the second article window can select it and reach the title
            ' check.
            Assert.Equal(DialogResult.OK, fnOk(cat, Sub() cat.txtCategoryName.Text = strTag & " 공지판"))

            ' An article needs a board, a title and a body, in that order.
            Dim add As New frmBoardArticleAdd(0, Nothing)
            ' No board is chosen, so the board check refuses first, even though title and body are
            ' filled.
            Assert.NotEqual(DialogResult.OK, fnOk(add, Sub()
                                                           add.txtBoardTitle.Text = strTag & " 제목"
                                                           add.txtBoardContents.Text = "내용"
                                                       End Sub))
            add = New frmBoardArticleAdd(0, Nothing)
            ' The board is chosen but the title is blank, so the title check refuses.
            Assert.NotEqual(DialogResult.OK, fnOk(add, Sub()
                                                           ReserveTests.SelectText(add.cboBoardCategory, strTag & " 공지판")
                                                           add.txtBoardContents.Text = "내용"
                                                       End Sub))
            Dim memo As New frmPrivateMemoAdd()
            ' Nothing is filled, so the memo window refuses on its empty content.
            Assert.NotEqual(DialogResult.OK, fnOk(memo, Sub() Return))
            Dim notice As New frmOnlineNoticeAdd(0)
            ' Only the title is given, so the notice window refuses for the missing body.
            Assert.NotEqual(DialogResult.OK, fnOk(notice, Sub() notice.txtNoticeTitle.Text = strTag & " 공지"))
            ' A push to an app member needs ten characters at least.
            Dim push As New frmAppMemberPush()
            ' The first message is 6 characters, below the limit, so it is refused. The second is
            ' 17 characters and is accepted without adding a message.
            Assert.NotEqual(DialogResult.OK, fnOk(push, Sub() push.txtPushMsg.Text = "내일 뵐게요"))
            push = New frmAppMemberPush()
            Assert.Equal(DialogResult.OK, fnOk(push, Sub() push.txtPushMsg.Text = "내일 오전 10시에 뵙겠습니다."))
            ' Points sent to the point app (the main menu's window) need the point app set up first.
            Dim point As frmAppPointSend = VARS_FORM.frmAppPoint
            Assert.NotEqual(DialogResult.OK, fnOk(point, Sub() point.txtRegPoint.SetMoneyValue = 500))

            ' Skip(1) leaves out the first message seen, which comes before the refusals. Each
            ' entry is cut after its first colon and the character that follows it. The expected
            ' order is the order of the attempts above, one message per refusal.
            Assert.Equal({"게시판을 선택하여 주세요.", "제목을 입력하여 주세요.", "메모 내용을 입력하여 주세요.", "내용을 입력하여 주세요.", "메시지 내용을 10자 이상으로 입력하여 주세요.",
                          "현재 포인트앱 사용이 설정되지 않았습니다. 먼저 포인트앱 설정을 하여주세요."},
                         dialogs.Seen.Skip(1).Select(Function(s) s.Substring(s.IndexOf(":"c) + 2).Trim()))
        End Using
    End Sub
    ' The app's notice removal answers True for the notice it removes, and False once it is gone
    ' (removed already, say from another window): nothing was removed.
    <Fact>
    Public Sub AppNoticeRemovalTellsWhetherItRemovedOne()
        Session.SignIn()
        ' Adds a notice directly through the stored procedure, passing 0 as the key, and takes the
        ' scalar it returns as the new notice's key.
        Dim intNoticeKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_NOTICE_INSERT",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@NoticeKey", 0),
                                           New SqlClient.SqlParameter("@NoticeTitle", "휴무 안내")))
        ' The first removal finds the notice and reports that it removed it. The second finds
        ' nothing left and reports False.
        Assert.True(FUNC_APP.fnAppNoticeRemove(intNoticeKey))
        Assert.False(FUNC_APP.fnAppNoticeRemove(intNoticeKey))
    End Sub
    ' 내 글만 보기 leaves a staff member's post out of the owner's board list; unticked, the
    ' list shows it under the staff member's own name.
    <Fact>
    Public Sub MyArticlesOnlyLeavesOutAnothersPost()
        Session.SignIn()
        Dim strTag As String = "OM" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The login id is the tag in lower case, for example "om3f9a1c", and the password is "pw"
        ' followed by that id.
        Dim strId As String = strTag.ToLowerInvariant()
        Using New Dialogs()
            Dim cat As New frmBoardCategoryAdd()
            cat.Show()
            Dialogs.Pump(200)
            cat.txtCategoryName.Text = strTag & " 게시판"
            Dialogs.Click(cat.btnOk)
            Dialogs.Pump(200)
            cat.Dispose()
            Dim staff As New frmStaffAdd()
            staff.Show()
            Dialogs.Pump(300)
            staff.txtLoginName.Text = strTag & " 직원"
            staff.chkUseTF.Checked = True
            staff.txtLoginId.Text = strId
            ' The duplicate check is clicked before saving, as the staff window expects.
            Dialogs.Click(staff.btnDupliCheck)
            staff.txtLoginPwd.Text = "pw" & strId
            staff.txtLoginPwd2.Text = "pw" & strId
            Dialogs.Click(staff.btnOk)
            Dialogs.Pump(300)
            staff.Dispose()
            ' A post by the staff member, signed in, then one by the owner.
            For Each login As String() In {({strId, "pw" & strId}), ({ServerFixture.UserId, ServerFixture.UserPwd})}
                Session.fnLogin(login(0), login(1)).Dispose()
                Dim add As New frmBoardArticleAdd(0, Nothing)
                add.Show()
                Dialogs.Pump(300)
                ReserveTests.SelectText(add.cboBoardCategory, strTag & " 게시판")
                ' Each title ends with the login id of the account that wrote it, so the rows can
                ' be told apart.
                add.txtBoardTitle.Text = strTag & " " & login(0)
                add.txtBoardContents.Text = "내용"
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(500)
                add.Dispose()
            Next
        End Using
        Dim list As New ucCommunityList("tabBoard")
        Dim host As Form = fnHost(list)
        list.txtBoardKeyword.Text = strTag
        ' Waits out any running load, searches by the tag, waits again, and returns "title|writer"
        ' pairs sorted so the row order does not matter. Column 3 holds the writer.
        Dim fnRows As Func(Of List(Of String)) = Function()
                                                     WaitWorker(list.BackgroundWorker1)
                                                     Dialogs.Click(list.btnBoardSearch)
                                                     WaitWorker(list.BackgroundWorker1)
                                                     Return list.lvBoard.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(1).Text & "|" & it.SubItems(3).Text).OrderBy(Function(t) t).ToList()
                                                 End Function
        ' Without the filter, both posts are listed, the staff member's under the name given when
        ' the account was created.
        Assert.Equal({strTag & " " & strId & "|" & strTag & " 직원", strTag & " " & ServerFixture.UserId & "|김대표"}, fnRows().ToArray())
        list.chkMyArticleTF.Checked = True
        ' With the box ticked, only the owner's own post remains.
        Assert.Equal({strTag & " " & ServerFixture.UserId & "|김대표"}, fnRows().ToArray())
        host.Dispose()
    End Sub
    ' An album's uploaded photo is read back into its frame when the album is opened.
    <Fact>
    Public Sub AlbumOpenedShowsItsUploadedPhoto()
        Session.SignIn()
        Dim strTag As String = "AL" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim strJpg As String = Path.Combine(Path.GetTempPath(), strTag & ".jpg")
        ' 300 by 200, already under the 900-pixel width limit, so the photo is uploaded without
        ' resizing.
        Using bmp As New Drawing.Bitmap(300, 200)
            bmp.Save(strJpg, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Using ftp As New LocalFtp(), ans As New ReserveTests.Answers()
            ans.Fill(GetType(frmOnlineMemberAppConfig)) = Sub(f)
                                                              Dim cfg As frmOnlineMemberAppConfig = CType(f, frmOnlineMemberAppConfig)
                                                              ReserveTests.SelectText(cfg.cboAppDivKey, "회원앱 1")
                                                              cfg.chkAppUseTF.Checked = True
                                                              cfg.chkUseAlbumTF.Checked = True
                                                              Dialogs.Click(cfg.btnOk)
                                                          End Sub
            ans.Fill(GetType(frmOnlineAlbumAdd)) = Sub(f)
                                                       Dim album As frmOnlineAlbumAdd = CType(f, frmOnlineAlbumAdd)
                                                       album.txtAlbumName.Text = strTag
                                                       album.txtAlbumContents.Text = "사진"
                                                       album.lvAlbumPhoto.Items.Add("1", 0).Tag = strJpg
                                                       album.lvAlbumPhoto.Items(0).SubItems.Add(Path.GetFileName(strJpg))
                                                       Dialogs.Click(album.btnOk)
                                                   End Sub
            Dim list As New ucOnlineList()
            Dim host As Form = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            list.TabControl1.SelectedTab = list.tabAlbum
            WaitWorker(list.BackgroundWorker1)
            Dialogs.Click(list.btnAlbumAdd)
            Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvAlbum.Items.Cast(Of ListViewItem)().Any(Function(it) it.SubItems(1).Text = strTag)))
            ' Selecting the album loads its photos into the photo panel, and the pump gives that
            ' load time to finish.
            list.lvAlbum.Items.Cast(Of ListViewItem)().First(Function(it) it.SubItems(1).Text = strTag).Selected = True
            Dialogs.Pump(500)
            ' Single checks that exactly one photo frame was built for the album's one photo.
            Dim photo As ucMemberPhoto = list.pnlPhotoList.Controls.OfType(Of ucMemberPhoto)().Single()
            Assert.NotNull(photo.picMemberPhoto.Image)
            ' The panel also labels the photo with its file name.
            Assert.Contains(list.pnlPhotoList.Controls.OfType(Of Label)(), Function(l) l.Text = Path.GetFileName(strJpg))
            host.Dispose()
        End Using
        File.Delete(strJpg)
    End Sub
    ' 업무메모's keyword (찾기) leaves out the memos that don't hold it.
    <Fact>
    Public Sub MemoSearchKeepsToItsKeyword()
        Session.SignIn()
        Dim strTag As String = "MS" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New ReserveTests.Answers()
            ans.Fill(GetType(frmPrivateMemoAdd)) = Sub(f)
                                                       CType(f, frmPrivateMemoAdd).txtMemoContents.Text = strTag & " 택배 발송"
                                                       Dialogs.Click(CType(f, frmPrivateMemoAdd).btnOk)
                                                   End Sub
            Dim list As New ucCommunityList("tabMemo")
            Dim host As Form = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            Dialogs.Click(list.btnMemoAdd)
            ' Column 2 of the memo list holds the memo text.
            Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvMemo.Items.Cast(Of ListViewItem)().Any(Function(it) it.SubItems(2).Text = strTag & " 택배 발송")))
            ' The keyword shares the tag but adds a word that no memo contains, so a correct
            ' search returns no rows at all.
            list.txtMemoKeyword.Text = strTag & " 재고"
            Dialogs.Click(list.btnMemoSearch)
            ' False after 15 s if any row is still listed.
            Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvMemo.Items.Count = 0))
            host.Dispose()
        End Using
    End Sub

    ' 업무메모 and a 회사일정 plan written by the owner (no staff) show the owner's name as their 작성자.
    <Fact>
    Public Sub OwnersMemoAndPlanShowTheirWriter()
        Session.SignIn()
        Dim strTag As String = "MW" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New ReserveTests.Answers()
            ans.Fill(GetType(frmPrivateMemoAdd)) = Sub(f)
                                                       CType(f, frmPrivateMemoAdd).txtMemoContents.Text = strTag & " 작성자"
                                                       Dialogs.Click(CType(f, frmPrivateMemoAdd).btnOk)
                                                   End Sub
            Dim list As New ucCommunityList("tabMemo")
            Dim host As Form = fnHost(list)
            WaitWorker(list.BackgroundWorker1)
            Dialogs.Click(list.btnMemoAdd)
            Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvMemo.Items.Cast(Of ListViewItem)().Any(Function(it) it.SubItems(2).Text = strTag & " 작성자")))
            Dim row As ListViewItem = list.lvMemo.Items.Cast(Of ListViewItem)().First(Function(it) it.SubItems(2).Text = strTag & " 작성자")
            ' Column 3 holds the writer. For the owner's own memo, it is the signed-in user's
            ' name.
            Assert.Equal(VARS.VARS_LOGIN_USER_NAME, row.SubItems(3).Text)
            host.Dispose()

            ' The owner's plan of the day shows the same writer in 일정 더보기.
            ans.Fill(GetType(frmPlanAdd)) = Sub(f)
                                                CType(f, frmPlanAdd).txtPlanTitle.Text = strTag & " 일정"
                                                Dialogs.Click(CType(f, frmPlanAdd).btnOk)
                                            End Sub
            ' The plan is set for 23:00 today, so it falls on today's date. ShowDialog returns
            ' once the registered action clicks OK.
            Using add As New frmPlanAdd(Today.AddHours(23))
                add.ShowDialog()
            End Using
            Using day As New frmPlanDayDetail With {.dtpPlanDate = Today}
                day.Show()
                Dialogs.Pump(500)
                Dim plan As ListViewItem = day.lvPlan.Items.Cast(Of ListViewItem)().First(Function(it) it.SubItems(1).Text = strTag & " 일정")
                ' The writer is in the plan row's last column.
                Assert.Equal(VARS.VARS_LOGIN_USER_NAME, plan.SubItems(plan.SubItems.Count - 1).Text)
            End Using
        End Using
    End Sub
    ' 업무메모 (and 회사일정) unticked 다른 계정과 공유 stays its writer's: a staff member's private memo is left out of
    ' the owner's list, the shared one shows.
    <Fact>
    Public Sub PrivateMemoIsLeftOutOfAnothersList()
        Session.SignIn()
        Dim strTag As String = "PM" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim strId As String = strTag.ToLowerInvariant()
        Using New Dialogs()
            Dim staff As New frmStaffAdd()
            staff.Show()
            Dialogs.Pump(300)
            staff.txtLoginName.Text = strTag & " 직원"
            staff.chkUseTF.Checked = True
            staff.txtLoginId.Text = strId
            Dialogs.Click(staff.btnDupliCheck)
            staff.txtLoginPwd.Text = "pw" & strId
            staff.txtLoginPwd2.Text = "pw" & strId
            Dialogs.Click(staff.btnOk)
            Dialogs.Pump(300)
            staff.Dispose()
            ' Signs in as the new staff member, so the memos and plans below belong to that
            ' account.
            Session.fnLogin(strId, "pw" & strId).Dispose()
            ' One pass with sharing off and one with it on. The text ends with "False" or "True"
            ' to show which was shared.
            For Each blnShare As Boolean In {False, True}
                Dim memo As New frmPrivateMemoAdd()
                memo.Show()
                Dialogs.Pump(300)
                memo.txtMemoContents.Text = strTag & " " & blnShare.ToString()
                memo.chkShareTF.Checked = blnShare
                Dialogs.Click(memo.btnOk)
                Dialogs.Pump(300)
                memo.Dispose()
                Dim plan As New frmPlanAdd(Today.AddHours(23))
                plan.Show()
                Dialogs.Pump(300)
                plan.txtPlanTitle.Text = strTag & " " & blnShare.ToString()
                plan.chkShareTF.Checked = blnShare
                Dialogs.Click(plan.btnOk)
                Dialogs.Pump(300)
                plan.Dispose()
            Next
            ' Signs back in as the owner before reading the lists.
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            Using day As New frmPlanDayDetail With {.dtpPlanDate = Today, .blnShareTF = False}
                day.Show()
                Dialogs.Pump(500)
                ' Of this run's plans, only the one marked "True" appears in the owner's day view.
                Assert.Equal({strTag & " True"}, day.lvPlan.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(1).Text).Where(Function(t) t.StartsWith(strTag)).ToArray())
            End Using
        End Using
        ' This is opened after signing back in as the owner, so the memo list is the owner's view.
        Dim list As New ucCommunityList("tabMemo")
        Dim host As Form = fnHost(list)
        WaitWorker(list.BackgroundWorker1)
        list.txtMemoKeyword.Text = strTag
        Dialogs.Click(list.btnMemoSearch)
        ' Waits until at least one row arrives. The assert then requires exactly the shared memo,
        ' so the private one must be absent.
        Assert.True(fnWaitFor(list.BackgroundWorker1, Function() list.lvMemo.Items.Count > 0))
        Assert.Equal({strTag & " True"}, list.lvMemo.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(2).Text).ToArray())
        host.Dispose()
    End Sub
End Class
