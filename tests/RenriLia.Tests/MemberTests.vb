' Members: register, find, change, note and remove members through the program's own
' windows, against the server stand-in, reading each step back from the member list.
<Collection("Program")>
Public Class MemberTests
    ''' <summary>
    ''' xUnit hands every test class in the "Program" collection the same ServerFixture instance.
    ''' The server it prepares is therefore shared by all these tests. The tests here reach that
    ''' server through shared members such as Session, DBCONN and ServerFixture, not through this
    ''' field.
    ''' </summary>
    Private ReadOnly fixture As ServerFixture

    ''' <summary>
    ''' xUnit calls this constructor once for each test and passes in the collection's fixture.
    ''' Tests in one collection do not run in parallel. That matters here because the tests change
    ''' shared state such as VARS, VARS_MENUUSE, VARS_COMBO and the signed-in account.
    ''' </summary>
    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' A month pass (1개월권) sold to the member, ending a month from today.
    Private Shared Function fnPass(intKey As Integer) As Integer
        ' The scalar that CS_MEMBER_PAYMENT_INSERT returns, converted with CInt, is the new
        ' payment's key. Callers hand it to frmMemberDelayAdd and CS_MEMBER_PAYMENT_SELECT.
        ' LimitDate is Today plus one month, and the delay tests add days to that base: a 3-day
        ' extension is checked against Today.AddMonths(1).AddDays(3). ProductType 1 is what the
        ' delay tab lists under 구분 as 기간.
        Return CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@PaymentKey", 0), New SqlClient.SqlParameter("@MemberKey", intKey),
                    New SqlClient.SqlParameter("@ProductName", "1개월권"), New SqlClient.SqlParameter("@ProductType", 1),
                    New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@LimitDate", Today.AddMonths(1))))
    End Function

    ' Saves the add window as a user would: name and mobile typed, then OK.
    Private Shared Function fnAdd(strName As String, strMobile As String) As Integer
        ' Each call builds a fresh add window, so nothing typed for one member carries into the
        ' next. Only the name and the first mobile are filled; every other field keeps the value
        ' the window opens with.
        Dim frm As New frmMemberAddNew()
        frm.Show()
        Dialogs.Pump(300)
        frm.txtMemberName.Text = strName
        frm.txtMobile1.Text = strMobile
        ' OK goes through the window's own save path, so its checks and messages run as they would
        ' for a user. Any message it shows is collected by the caller's Dialogs scope, whose Seen
        ' list the tests search.
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        ' The key is read before Dispose. It is 0 when the window refused to save, which is how
        ' the empty-input case is detected. It is positive for a saved member, and the assertions
        ' expect a later member to get a larger key than an earlier one.
        Dim intKey As Integer = frm.fnGetMemberKey()
        frm.Dispose()
        Return intKey
    End Function

    ' The All tab's rows for a search typed in its box, after the list reloads.
    Private Function fnFind(list As ucMemberList, strKeyword As String) As List(Of ListViewItem)
        ' Typing the keyword does not search by itself. The 찾기 click further down runs the search,
        ' and only once the list is idle.
        list.txtMemberSearchAll.Text = strKeyword
        ' The list drops a search asked for while it still loads: wait for it first.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
            Dialogs.Pump(100)
        End While
        ' The click starts BackgroundWorker1 again. The Do loop after it always pumps once before
        ' it tests IsBusy, so a load that has not yet reported busy still gets time to begin.
        Dialogs.Click(list.btnMemberSearchAll)
        sw.Restart()
        Do
            Dialogs.Pump(200)
        Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        ' One last pump after the worker reports idle, so that anything the list does when the
        ' load ends runs before its items are copied. Both waits give up after 10 seconds, so a
        ' load that never ends shows up as a wrong row count, not as a hung test.
        Dialogs.Pump(200)
        Return list.lvMemberListAll.Items.Cast(Of ListViewItem)().ToList()
    End Function

    <Fact>
    Public Sub AddFindChangeNoteAndRemoveMembers()
        ' Every test signs in first. The stored procedures called here pass
        ' VARS.VARS_LOGIN_USER_KEY, which the sign-in sets.
        Session.SignIn()
        ' "MT" plus the first six hex digits of a new GUID keeps this run's member names apart
        ' from those of every other test. A search for the tag therefore finds only the members
        ' created here.
        Dim strTag As String = "MT" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim reports As New IO.StringWriter()
        Dim listener As New TextWriterTraceListener(reports)
        ' Whatever the program writes to Trace during the test goes into reports. The final
        ' assertion requires reports to be empty.
        Trace.Listeners.Add(listener)
        Using dialogs As New Dialogs()
            ' Neither name nor mobile: the window refuses with its own message and saves nothing.
            Assert.Equal(0, fnAdd("", ""))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("을(를) 입력하여 주세요"))

            ' The two mobiles differ, so a search by one of them matches a single member, while a
            ' search by the shared tag matches both.
            Dim intKeyA As Integer = fnAdd(strTag & " 가", "01055501001")
            Dim intKeyB As Integer = fnAdd(strTag & " 나", "01055502002")
            Assert.True(intKeyA > 0 AndAlso intKeyB > intKeyA)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("회원 등록이 완료되었습니다"))

            ' ucMemberList is hosted in a plain 1300×800 form, the size every test in this class
            ' uses, so the list can be driven without the main window.
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)

            ' Found by name (both) and by phone (one).
            Assert.Equal(2, fnFind(list, strTag).Count)
            ' A search by the full mobile must match only the second member. SubItems(1) is the
            ' name column of the All tab, as the assertion after this line reads it.
            Dim found As List(Of ListViewItem) = fnFind(list, "01055502002")
            Assert.Single(found)
            Assert.Equal(strTag & " 나", found(0).SubItems(1).Text)

            ' Changed through the same window opened on the member.
            Dim frm As New frmMemberAddNew(intKeyB, "")
            frm.Show()
            Dialogs.Pump(1000)
            Assert.Equal(strTag & " 나", frm.txtMemberName.Text)
            frm.txtMemberName.Text = strTag & " 다"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("회원 정보 수정이 완료되었습니다"))
            ' Searched again by the unchanged mobile, the single row now carries the new name.
            ' Single would fail if the save had added a second member instead of changing this
            ' one.
            Assert.Equal(strTag & " 다", fnFind(list, "01055502002").Single().SubItems(1).Text)

            ' A memo and 1,500 points on the changed member: the point column adds them up and the
            ' memo list names the member.
            Dim memo As New frmMemberMemoAdd(intKeyB)
            memo.Show()
            Dialogs.Pump(300)
            memo.txtMemberMemo.Text = strTag & " 메모"
            Dialogs.Click(memo.btnOk)
            Dialogs.Pump(200)
            memo.Dispose()
            ' The second argument is 0 for a new point entry, the same way
            ' PointWindowShowsTheMembersTotalOnOpening opens this window.
            Dim point As New frmMemberPointAdd(intKeyB, 0)
            point.Show()
            Dialogs.Pump(300)
            ' SetMoneyValue takes plain digits, "1500". The list later shows the same amount with
            ' a thousands separator, "1,500".
            point.txtRegPoint.SetMoneyValue = "1500"
            Dialogs.Click(point.btnOk)
            ' The window closes OK once its questions are answered and the points are saved.
            Dim swPoint As Stopwatch = Stopwatch.StartNew()
            ' The loop polls every 100 ms for up to 10 seconds. If the time runs out, the loop
            ' just ends, and the point-column assertion below reports the failure.
            Do
                Dialogs.Pump(100)
            Loop While point.DialogResult <> DialogResult.OK AndAlso swPoint.ElapsedMilliseconds < 10000
            point.Dispose()
            ' The point column is found by its heading 포인트, not by a fixed index, so added or
            ' reordered columns do not break the lookup. First throws if no column has that
            ' heading.
            Dim intPointColumn As Integer = list.lvMemberListAll.Columns.Cast(Of ColumnHeader)().First(Function(c) c.Text = "포인트").Index
            Assert.Equal("1,500", fnFind(list, "01055502002").Single().SubItems(intPointColumn).Text)
            ' The memo keyword is set before the tab changes, so the load that the tab switch
            ' starts already filters by this run's tag.
            list.txtMemoKeyword.Text = strTag
            list.TabControl1.SelectedTab = list.tabMemberMemo
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' Polling goes on while the worker is busy or the memo list is still empty. The empty
            ' check covers a tab switch whose load has not started by the first test. The
            ' 10-second limit applies in either case.
            Do
                Dialogs.Pump(200)
            Loop While (list.BackgroundWorker1.IsBusy OrElse list.lvMemberListMemo.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 10000
            ' Single requires exactly one memo row for the tag. Its cells must include both the
            ' member's changed name and the memo text.
            Dim memoRow As ListViewItem = list.lvMemberListMemo.Items.Cast(Of ListViewItem)().Single()
            Assert.Contains(memoRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = strTag & " 다")
            Assert.Contains(memoRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = strTag & " 메모")
            ' The All tab is selected again before the removal, because fnFind below types into
            ' and reads that tab.
            list.TabControl1.SelectedTab = list.tabMemberListAll
            Dialogs.Pump(500)

            ' Removed: the list keeps only the other one.
            Dim frmRemove As New frmMemberRemove(intKeyA)
            frmRemove.Show()
            Dialogs.Pump(300)
            Dialogs.Click(frmRemove.btnOk)
            Dialogs.Pump(200)
            frmRemove.Dispose()
            ' Only the second member's changed name is left among the tag's rows. This shows that
            ' the first member is gone and that the second was left as it was.
            Assert.Equal({strTag & " 다"}, fnFind(list, strTag).Select(Function(i) i.SubItems(1).Text).ToArray())
            host.Dispose()
            ' The program reported no error along the way.
            Assert.Equal("", reports.ToString())
        End Using
        ' The listener is detached so later tests' Trace output no longer lands in this writer.
        Trace.Listeners.Remove(listener)
    End Sub
    ' The rows of the list's tab given, freshly loaded as opening the tab loads them.
    Private Function fnTab(list As ucMemberList, tab As TabPage, lv As ListView) As List(Of ListViewItem)
        ' The All tab is selected first and then the requested tab, so the requested tab is always
        ' entered through a change of selection and loads afresh. For example, fnTab(list,
        ' list.tabMemberMemo, list.lvMemberListMemo) selects 전체, waits, then selects 회원 메모 and
        ' waits. When tabMemberListAll is passed, the second selection changes nothing and only
        ' waits.
        For Each page As TabPage In {list.tabMemberListAll, tab}
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' Before each switch, any load still running is allowed to finish, for at most 10
            ' seconds. A switch made during a load would otherwise overlap it.
            While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
                Dialogs.Pump(100)
            End While
            list.TabControl1.SelectedTab = page
            sw.Restart()
            ' A Do loop pumps at least once before it tests IsBusy, so the load that the tab
            ' change starts has a chance to begin before idleness is checked.
            Do
                Dialogs.Pump(200)
            Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Next
        Dialogs.Pump(200)
        ' The rows come from the ListView that is passed in, not from the tab. The caller must
        ' pair them, for example tabMemberMemo with lvMemberListMemo.
        Return lv.Items.Cast(Of ListViewItem)().ToList()
    End Function

    Private Shared Function fnCell(lv As ListView, item As ListViewItem, strHeading As String) As String
        ' The column is looked up by its heading text, and the cell at the same position is
        ' returned, since SubItems follow the order of Columns. First throws
        ' InvalidOperationException when no column has the heading.
        Return item.SubItems(lv.Columns.Cast(Of ColumnHeader)().First(Function(c) c.Text = strHeading).Index).Text
    End Function

    ' An .xlsx sheet (MiniExcel, as the program's Excel path writes one): the headings, then the rows.
    Private Shared Function fnSheet(headings As String(), rows As IEnumerable(Of Dictionary(Of String, String))) As String
        ' A GUID in the file name gives every sheet its own temp file, so the two sheets of one
        ' test never collide. ImportMembersFromExcel deletes both in its Finally.
        Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "members-" & Guid.NewGuid().ToString("N") & ".xlsx")
        Dim sheet As New List(Of Dictionary(Of String, Object))
        ' The headings, each mapped to itself, are written first as an ordinary row. With
        ' printHeader False, the sheet's first row is therefore the headings, not the keys C0, C1,
        ' and so on. Each later row gets one cell per heading, with "" where it has no value. For
        ' example, headings {"성함","휴대폰"} and a row {성함: tag} give the rows [성함, 휴대폰] and [tag,
        ' ""].
        For Each r As Dictionary(Of String, String) In {headings.ToDictionary(Function(h) h, Function(h) h)}.Concat(rows)
            sheet.Add(Enumerable.Range(0, headings.Length).ToDictionary(Function(i) "C" & i, Function(i) CObj(If(r.ContainsKey(headings(i)), r(headings(i)), ""))))
        Next
        MiniExcelLibs.MiniExcel.SaveAs(strFile, sheet, printHeader:=False)
        Return strFile
    End Function

    ' Name masking 1 (a substitute name for each member) gives a name for a non-member's
    ' key -1, and with no substitute names stored (as the stand-in has none), the name as given.
    <Fact>
    Public Sub MaskedNameOfANonMemberIsGiven()
        Session.SignIn()
        ' The mask setting and the call-name table are saved here and restored in Finally, so
        ' later tests see what sign-in left even if an assertion fails.
        Dim intMask As Integer = VARS_MENUUSE.VARS_NAME_MASK_TF
        Dim dtNames As DataTable = VARS_COMBO.dtCallName
        Try
            VARS_MENUUSE.VARS_NAME_MASK_TF = 1
            ' A new table with only a CallName column and no rows. With nothing to substitute,
            ' fnGetName returns the name it was given.
            VARS_COMBO.dtCallName = New DataTable()
            VARS_COMBO.dtCallName.Columns.Add("CallName")
            Assert.Equal("비회원", FUNC_MEMBER.fnGetName(-1, "비회원"))
            ' Three substitute names, added in order, so the row that fnGetName picks for a key
            ' can be told apart by its text.
            For Each strName In {"고객님", "회원님", "손님"}
                VARS_COMBO.dtCallName.Rows.Add(strName)
            Next
            ' -1 Mod 3 is -1, taken as row 1.
            Assert.Equal("회원님", FUNC_MEMBER.fnGetName(-1, "비회원"))
        Finally
            VARS_MENUUSE.VARS_NAME_MASK_TF = intMask
            VARS_COMBO.dtCallName = dtNames
        End Try
    End Sub

    ' Members imported from an Excel file laid out as the member list's own Excel
    ' button writes it (its headings, the mobile under 휴대폰1): each lands in its own column, a row
    ' without a name is listed as failed with its reason, and a file with no 이름 column is refused.
    <Fact>
    Public Sub ImportMembersFromExcel()
        Session.SignIn()
        Dim strTag As String = "MX" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' Only columns wider than 0, the ones the list shows, become the sheet's headings. The
        ' file therefore has the member list's own layout, including 이름, 휴대폰1 and 메모.
        Dim headings As String() = list.lvMemberListAll.Columns.Cast(Of ColumnHeader)().Where(Function(c) c.Width > 0).Select(Function(c) c.Text).ToArray()
        Dim rows As New List(Of Dictionary(Of String, String))
        ' Row i gets the name "tag i", the mobile "010-5553-000i" and the memo "tag 메모i". For i =
        ' 2 that is "MX… 2", "010-5553-0002" and "MX… 메모2".
        For i As Integer = 1 To 3
            rows.Add(New Dictionary(Of String, String) From {{"이름", strTag & " " & i}, {"휴대폰1", "010-5553-000" & i}, {"메모", strTag & " 메모" & i}})
        Next
        ' The fourth row has a mobile but no 이름 entry, so fnSheet writes "" under 이름. This is the
        ' row the result must list as failed.
        rows.Add(New Dictionary(Of String, String) From {{"휴대폰1", "010-5553-0009"}})
        Dim strFile As String = fnSheet(headings, rows)
        ' The second sheet's headings are 성함 and 휴대폰, and neither is 이름, so the window must refuse
        ' the whole file.
        Dim strBadFile As String = fnSheet({"성함", "휴대폰"}, {New Dictionary(Of String, String) From {{"성함", strTag}}})
        Try
            Using dialogs As New Dialogs(DialogResult.Yes)
                ' As fnMemberAddExcel opens it; the file as the window's picker hands it on.
                Dim frm As New frmMemberAddByExcel("")
                frm.Show()
                Dialogs.Pump(300)
                ' sbLoadFile is called directly with the path, so the test does not need the file
                ' picker.
                frm.sbLoadFile(strBadFile)
                ' After the refused file, OK stays disabled, and the refusal message is checked
                ' next.
                Assert.False(frm.btnOk.Enabled)
                Assert.Contains(dialogs.Seen, Function(s) s.Contains("지정된 양식을 이용해주세요"))

                ' Loading the good file after the bad one also shows that the refusal left the
                ' window able to take another file.
                frm.sbLoadFile(strFile)
                ' The grid has four rows, one for each data row including the nameless one. The
                ' heading row is not among them.
                Assert.Equal(4, frm.DataGrid1.Rows.Count)
                ReserveTests.TryShot("members-import")
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
                ' The window still closes with OK although one row fails, so a bad row does not
                ' stop the others from being saved.
                Assert.Equal(DialogResult.OK, frm.DialogResult)
                ' The result window is built from the import window's own success and fail results
                ' and shown on its own.
                Dim result As New frmMemberAddByExcelResult(frm.fnGetSuccessResult, frm.fnGetFailResult)
                result.Show()
                Dialogs.Pump(300)
                ReserveTests.TryShot("members-import-result")
                ' The successful rows are listed in the sheet's order, with each name read from
                ' SubItems(1).
                Assert.Equal({strTag & " 1", strTag & " 2", strTag & " 3"}, result.lvSuccess.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray())
                ' The mobile comes back under 휴대폰 exactly as it was written, dashes included.
                Assert.Equal("010-5553-0001", fnCell(result.lvSuccess, result.lvSuccess.Items(0), "휴대폰"))
                Dim fail As ListViewItem = result.lvFail.Items.Cast(Of ListViewItem)().Single()
                ' There is exactly one failure, and its 실패사유 is "이름 없음".
                Assert.Equal("이름 없음", fnCell(result.lvFail, fail, "실패사유"))
                result.Dispose()
                frm.Dispose()

                ' In the member list, each with its mobile and memo in their own columns.
                Dim found As List(Of ListViewItem) = fnFind(list, strTag)
                ReserveTests.TryShot("members-import-list")
                Assert.Equal(3, found.Count)
                For Each item As ListViewItem In found
                    ' Cutting off the tag and the space leaves the row number. For "MXab12cd 3", 9
                    ' characters are dropped, leaving "3", which gives that member's expected
                    ' mobile and memo.
                    Dim strNo As String = item.SubItems(1).Text.Substring(strTag.Length + 1)
                    Assert.Equal("010-5553-000" & strNo, fnCell(list.lvMemberListAll, item, "휴대폰1"))
                    Assert.Equal(strTag & " 메모" & strNo, fnCell(list.lvMemberListAll, item, "메모"))
                Next
            End Using
        Finally
            ' Finally disposes the host and deletes both temp sheets, even when an assertion above
            ' has failed.
            host.Dispose()
            IO.File.Delete(strFile)
            IO.File.Delete(strBadFile)
        End Try
    End Sub

    ' What the member window keeps apart from the member shows in the list's company and
    ' privacy tabs: a company saved with the member, and consent as undecided (미정) until a consent
    ' record is saved in the consent window, then as its status.
    <Fact>
    Public Sub CompanyAndConsentShowInTheirLists()
        Session.SignIn()
        Dim strTag As String = "MC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using dialogs As New Dialogs()
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            frm.txtMemberName.Text = strTag
            frm.txtMobile1.Text = "01055504004"
            ' The company title is typed into the member window. The company tab must list it as a
            ' cell of that member's row.
            frm.txtCompanyTitle.Text = strTag & " 상사"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            Dim intKey As Integer = frm.fnGetMemberKey()
            frm.Dispose()
            Assert.True(intKey > 0)

            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)
            ' The keyword is set before fnTab so the reload that entering the tab starts filters
            ' by the tag. Single requires the one matching row.
            list.txtSearchKeywordCompany.Text = strTag
            Dim company As ListViewItem = fnTab(list, list.tabCompanyList, list.lvMemberListCompany).Single()
            ReserveTests.TryShot("members-company")
            Assert.Contains(company.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = strTag & " 상사")

            list.txtMemberSearchPrivacy.Text = strTag
            Dim lvPrivacy As ListView = list.lvMemberListPrivacy
            ' The status column is found by its heading 동의상태, and its index is reused for both
            ' reads.
            Dim intStatus As Integer = lvPrivacy.Columns.Cast(Of ColumnHeader)().First(Function(c) c.Text = "동의상태").Index
            Assert.Equal("미정", fnTab(list, list.tabMemberPrivacy, lvPrivacy).Single().SubItems(intStatus).Text)

            ' The consent window is opened on the new member's key. Its save is what changes the
            ' privacy tab's status.
            Dim consent As New frmMemberMsgRcvInfoModify(intKey)
            consent.Show()
            Dialogs.Pump(300)
            ' Value 1 is the status the later assertion reads back as 동의.
            consent.rsAgreeStatus.fnSetValue = 1
            Dialogs.Click(consent.btnOk)
            Dialogs.Pump(200)
            consent.Dispose()
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("회원 동의 상태가 변경되었습니다"))
            ' fnTab enters the privacy tab again through 전체, so the tab reloads after the save
            ' instead of showing the old 미정 row.
            Assert.Equal("동의", fnTab(list, list.tabMemberPrivacy, lvPrivacy).Single().SubItems(intStatus).Text)
            ReserveTests.TryShot("members-privacy")
            host.Dispose()
        End Using
    End Sub
    ' A new photo through the photo window's own button and its file picker: resized,
    ' uploaded over FTP as the member's picture and as the photo's own copy, and listed.
    <Fact>
    Public Sub NewPhotoUploadsAndIsListed()
        Session.SignIn()
        Dim strTag As String = "MP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intKey As Integer
        Using New Dialogs()
            intKey = fnAdd(strTag, "01055506006")
        End Using
        ' A fresh folder per run. CreateDirectory returns its DirectoryInfo, whose FullName is
        ' then typed into the picker.
        Dim strFolder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "renrilia-photo-" & Guid.NewGuid().ToString("N"))).FullName
        ' A blank 1200×800 JPEG is enough, because the test checks sizes after the upload, not
        ' pixels.
        Using bmp As New Drawing.Bitmap(1200, 800)
            bmp.Save(IO.Path.Combine(strFolder, "사진.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        ' Non-public instance flags, needed to reach the dialog's nested form type and
        ' FileDialog's private fields.
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' The program's folder and its Temp folder, as Main makes them (the window names its temp
        ' file with backslashes, which MONO_IOMAP=all maps to folders, as start.sh runs it).
        Dim strOldPath As String = VARS.VARS_PATH
        ' VARS_PATH is pointed at a folder under the temp directory for this test. It is put back
        ' after the Using block ends.
        VARS.VARS_PATH = IO.Path.Combine(strFolder, "RenriLia")
        IO.Directory.CreateDirectory(IO.Path.Combine(VARS.VARS_PATH, "Temp"))
        ' LocalFtp from OnlineCommunityTests receives the uploads under its Root, which is read
        ' below. ReserveTests.Answers takes a handler per window type. Both are disposed when the
        ' block ends.
        Using ftp As New OnlineCommunityTests.LocalFtp(), ans As New ReserveTests.Answers()
            Dim frm As New frmMemberPhotoList(intKey)
            ' The picker's window is CommonDialog's nested DialogForm type. It is not public, so
            ' it is looked up by name. The handler drives it the way a user would.
            ans.Fill(GetType(CommonDialog).GetNestedType("DialogForm", flags)) =
                Sub(f)
                    ' The folder typed in the picker's name box and opened, then the file's name.
                    Dim cboName = DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(frm.OpenFileDialog1), ComboBox)
                    ' The picker's name box and its open button are private fields of FileDialog,
                    ' read from frm.OpenFileDialog1, the dialog the photo window shows.
                    Dim btnOpen = DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(frm.OpenFileDialog1), Button)
                    ' The folder path is typed and opened first, which makes the picker browse
                    ' into strFolder. After that only the file name is typed.
                    cboName.Text = strFolder
                    Dialogs.Click(btnOpen)
                    Dim sw As Stopwatch = Stopwatch.StartNew()
                    ' The file name is typed and open pressed again every 200 ms, until the
                    ' picker's DialogResult is OK or 10 seconds have passed.
                    Do
                        Dialogs.Pump(200)
                        cboName.Text = "사진.jpg"
                        Dialogs.Click(btnOpen)
                    Loop Until f.DialogResult = DialogResult.OK OrElse sw.ElapsedMilliseconds > 10000
                End Sub
            frm.Show()
            Dialogs.Pump(300)
            ' btnPhotoAdd opens the picker that ans answers. The completion message is checked
            ' once the click returns and a pump has run.
            Dialogs.Click(frm.btnPhotoAdd)
            Dialogs.Pump(500)
            Assert.Contains(ans.Seen, Function(s) s.Contains("이미지 업로드가 완료되었습니다"))
            ' The account's upload folder under the FTP root is ftp/member/<account key>. The
            ' member's picture lies directly in it, and photo copies lie in History.
            Dim strDir As String = IO.Path.Combine(ftp.Root, "ftp", "member", CStr(VARS.VARS_LOGIN_USER_KEY))
            Using img As Drawing.Image = Drawing.Image.FromFile(IO.Path.Combine(strDir, "m_" & intKey & ".jpg"))
                ' The member picture m_<key>.jpg must be 900×600. That is the 1200×800 source with
                ' both sides times 0.75, keeping the 3:2 shape.
                Assert.Equal(New Drawing.Size(900, 600), img.Size)
            End Using
            ' History must hold exactly one p_*.jpg, the photo's own copy.
            Assert.Single(IO.Directory.GetFiles(IO.Path.Combine(strDir, "History"), "p_*.jpg"))
            Assert.Equal(1, frm.pnlPhotoList.Controls.Count)
            ' The count label reads "1건의 사진이 등록됨" for the single photo.
            Assert.Equal("1건의 사진이 등록됨", frm.txtPhotoCount.Text)
            ' Read back over HTTP, it shows in its history tile and in the member screen's
            ' photo box.
            Dim swTile As Stopwatch = Stopwatch.StartNew()
            ' The tile's picture is filled in after the list appears. Polling continues until it
            ' is set or 10 seconds pass, and the assertion after the loop reports a timeout.
            Do
                Dialogs.Pump(200)
            Loop While frm.pnlPhotoList.Controls.OfType(Of ucPhotoItem)().Single().picMemberPhoto.Image Is Nothing AndAlso swTile.ElapsedMilliseconds < 10000
            Assert.NotNull(frm.pnlPhotoList.Controls.OfType(Of ucPhotoItem)().Single().picMemberPhoto.Image)
            frm.Dispose()
            ' The member screen for the same member, hosted by fnShowMemberInfo, must show the
            ' same 900×600 picture in its photo box.
            Dim info As ucMemberInfo = fnShowMemberInfo(intKey)
            Dialogs.Pump(500)
            Assert.Equal(New Drawing.Size(900, 600), info.UcMemberInfoDetail1.UcMemberPhoto1.fnGetImage().Size)
            ' ParentForm is the host form that fnShowMemberInfo made, so disposing it also
            ' disposes the screen.
            info.ParentForm.Dispose()
        End Using
        ' VARS_PATH gets its earlier value back, and the temp folder with the picture and the
        ' program folder is deleted recursively.
        VARS.VARS_PATH = strOldPath
        IO.Directory.Delete(strFolder, True)
    End Sub
    ' The member screen (회원 정보) in a window of its own, on the member given.
    Friend Shared Function fnShowMemberInfo(intKey As Integer) As ucMemberInfo
        ' The host is 1300×800, like the list hosts in this class, and is shown and pumped before
        ' any member is set.
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim info As New ucMemberInfo With {.Dock = DockStyle.Fill}
        host.Controls.Add(info)
        host.Show()
        Dialogs.Pump(500)
        ' The key is set only after the screen has been built and shown. Callers pump or poll
        ' after this call before they read anything.
        info.fnSetMemberKey = intKey
        Return info
    End Function
    ' Points through the point window, as a user adds them (or uses them, or sets their expiry, in fill).
    Private Shared Sub sbAddPoints(intKey As Integer, strPoints As String, Optional fill As Action(Of frmMemberPointAdd) = Nothing)
        ' Key 0 for the second argument opens the window for a new entry on the member.
        Dim point As New frmMemberPointAdd(intKey, 0)
        point.Show()
        Dialogs.Pump(300)
        point.txtRegPoint.SetMoneyValue = strPoints
        ' fill runs after the amount is typed and before OK, so it can change any other choice,
        ' such as the expiry or earning against using.
        If fill IsNot Nothing Then fill(point)
        Dialogs.Click(point.btnOk)
        ' The window is done once its DialogResult is OK. Polling every 100 ms stops after 10
        ' seconds, and the window is disposed either way.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(100)
        Loop While point.DialogResult <> DialogResult.OK AndAlso sw.ElapsedMilliseconds < 10000
        point.Dispose()
    End Sub

    ' The member screen's 포인트 tab lists the member's history: 1,500 earned (expiring in a
    ' year, with the balance after it) and 300 used.
    <Fact>
    Public Sub PointTabListsEarnedAndUsedPoints()
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = fnAdd("MH" & Guid.NewGuid().ToString("N").Substring(0, 6), "01055511011")
            ' 1,500 points earned, with the expiry list set to index 3.
            sbAddPoints(intKey, "1500", Sub(p) p.cboExpireDate.SelectedIndex = 3)
            ' With rsPointDiv unchecked, the second entry uses 300 points and is listed as -300.
            sbAddPoints(intKey, "300", Sub(p) p.rsPointDiv.Checked = False)
            Dim info As ucMemberInfo = fnShowMemberInfo(intKey)
            Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
            detail.TabControl1.SelectedTab = detail.tabMemberPoint
            Dialogs.Pump(500)
            Dim lv As ListView = detail.lvMemberInfoPoint
            ' Rows are sorted by 구분 text in descending order, which puts 적립 before 사용 whatever
            ' order the list has. Each row becomes 구분, 포인트 and 잔액 joined by spaces. The use row's
            ' 잔액 cell is empty, which leaves the trailing space in "사용 -300 ".
            Assert.Equal({"적립 1,500 1,500", "사용 -300 "}, lv.Items.Cast(Of ListViewItem)().OrderByDescending(Function(i) fnCell(lv, i, "구분")).
                         Select(Function(i) fnCell(lv, i, "구분") & " " & fnCell(lv, i, "포인트") & " " & fnCell(lv, i, "잔액")).ToArray())
            info.ParentForm.Dispose()
        End Using
    End Sub

    ' The point window, opened for a new entry on a member with 1,500 points, shows
    ' the total after it (1,500 before any amount is typed), not 0.
    <Fact>
    Public Sub PointWindowShowsTheMembersTotalOnOpening()
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = fnAdd("MP" & Guid.NewGuid().ToString("N").Substring(0, 6), "01055511012")
            sbAddPoints(intKey, "1500")
            Dim point As New frmMemberPointAdd(intKey, 0)
            point.Show()
            Dialogs.Pump(300)
            ' Opened after a 1,500 earn, with no amount typed, the after-total box reads "1,500"
            ' with its separator, not "0".
            Assert.Equal("1,500", point.txtMemberPointAfter.Text)
            point.Dispose()
        End Using
    End Sub

    ' An edit of a member with point history keeps the balance (the window shows it
    ' read-only and sends it back with the rest).
    <Fact>
    Public Sub EditOfAMemberWithPointsKeepsTheBalance()
        Session.SignIn()
        Dim strTag As String = "ME" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim intKey As Integer = fnAdd(strTag, "01055507007")
            sbAddPoints(intKey, "1500")
            ' There are two edits in a row. The second one opens on what the first saved, so it
            ' only reads 1500 if the first edit wrote the balance back unchanged.
            For i As Integer = 1 To 2
                Dim frm As New frmMemberAddNew(intKey, "")
                frm.Show()
                Dialogs.Pump(1000)
                ' GetMoneyValue, converted with CInt, must be exactly 1500 on each opening.
                Assert.Equal(1500, CInt(frm.txtMemberPoint.GetMoneyValue))
                ' Only the nickname changes, to 별명1 and then 별명2, so each save has a real change
                ' to write.
                frm.txtNickName.Text = strTag & " 별명" & i
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(200)
                frm.Dispose()
            Next
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)
            ' Last, the member list's 포인트 cell for the tag's one member must still read "1,500".
            Assert.Equal("1,500", fnCell(list.lvMemberListAll, fnFind(list, strTag).Single(), "포인트"))
            host.Dispose()
        End Using
    End Sub

    ' The simple window opened for a stored member shows it and, saved with 기타1 changed, keeps
    ' the rest: its name and mobile, and what the window doesn't show (e-mail, birth year,
    ' registration date).
    <Fact>
    Public Sub SimpleEditOfAMemberKeepsWhatItDoesNotChange()
        Session.SignIn()
        Dim strTag As String = "MS" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim intKey As Integer = fnAdd(strTag, "01055507008")
            Dim frm As New frmMemberAddNew(intKey, "")
            frm.Show()
            Dialogs.Pump(1000)
            ' These three values are stored through the full window first. The simple window,
            ' which does not show them, must then leave them as they are.
            frm.txtEmail.Text = "ms@example.com"
            frm.txtBirthYear.SetMoneyValue = "1990"
            ' A fixed past registration date, so keeping it cannot be mistaken for a default of
            ' today.
            frm.dtpRegDate.Value = New Date(2020, 1, 2)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            ' The simple window is opened on the stored member. The name assertion shows it loaded
            ' that member.
            Dim simple As New frmMemberAddSimple(intKey)
            simple.Show()
            Dialogs.Pump(500)
            Assert.Equal(strTag, simple.txtMemberName.Text)
            simple.txtEtcInfo1.Text = "기타 변경"
            Dialogs.Click(simple.btnOk)
            Dialogs.Pump(200)
            Assert.Equal(DialogResult.OK, simple.DialogResult)
            simple.Dispose()
            ' The member is read back straight from CS_MEMBER_SELECT_DETAIL, not through any
            ' window, so each assertion checks the stored column.
            Dim dr As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_SELECT_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                            New SqlClient.SqlParameter("@MemberKey", intKey)).Rows(0)
            Assert.Equal("기타 변경", dr("EtcInfo1").ToString())
            Assert.Equal(strTag, dr("MemberName").ToString())
            Assert.Equal("01055507008", dr("Mobile1").ToString())
            Assert.Equal("ms@example.com", dr("Email").ToString())
            Assert.Equal(1990, CInt(dr("BirthYear")))
            ' RegDate is compared by its Date part, so a stored time of day does not matter.
            Assert.Equal(New Date(2020, 1, 2), CDate(dr("RegDate")).Date)
        End Using
    End Sub

    ' A bulk edit of two members with the company name and 기타1 ticked changes those
    ' (the company name where the company tab reads it) and keeps the rest: gender, group, 기타2,
    ' points. The edit tab shows the group and the points with their history.
    <Fact>
    Public Sub BulkEditChangesOnlyTheTickedFields()
        Session.SignIn()
        Dim strTag As String = "MB" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New ReserveTests.Answers()
            ' The group is made through the settings' own add window and named with the tag, so it
            ' can be picked by text.
            Dim group As New frmConfigGroupAdd()
            group.Show()
            Dialogs.Pump(200)
            group.txtGroupName.Text = strTag & " 그룹"
            Dialogs.Click(group.btnOk)
            Dialogs.Pump(200)
            group.Dispose()
            ' The combos' lists, as sign-in (or the settings' group list) loads them again.
            VARS_COMBO.fnInitDataSet()
            Dim keys As New List(Of Integer)
            For i As Integer = 1 To 2
                Dim frm As New frmMemberAddNew()
                frm.Show()
                Dialogs.Pump(300)
                frm.txtMemberName.Text = strTag & " " & i
                frm.txtMobile1.Text = "0105550800" & i
                ' ReserveTests.SelectText picks the combo item by its text. The assertion confirms
                ' that the reloaded lists include the new group.
                ReserveTests.SelectText(frm.cboMemberGroup, strTag & " 그룹")
                Assert.Equal(strTag & " 그룹", frm.cboMemberGroup.Text)
                ' Gender value 1 is the one the edit tab lists as 남.
                frm.rsGender.fnSetValue = 1
                frm.txtEtcInfo2.Text = strTag & " 기타2"
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(200)
                keys.Add(frm.fnGetMemberKey())
                frm.Dispose()
            Next
            ' Only the first member earns 1,200, so the two rows' point cells must be "0" and
            ' "1,200".
            sbAddPoints(keys(0), "1200")

            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)
            list.txtMemberSearchModify.Text = strTag
            ' The edit tab's rows for the tag must be the two members, each already showing the
            ' new group.
            Dim rows As List(Of ListViewItem) = fnTab(list, list.tabMemberListModify, list.lvMemberListModify)
            Assert.Equal(2, rows.Count)
            Assert.All(rows, Sub(r) Assert.Equal(strTag & " 그룹", r.SubItems(list.chMemberGroupModify.Index).Text))
            ' The handler for the bulk-edit window ticks only the company and 기타1 boxes, types
            ' their values and presses OK. Every other box stays as the window opens it.
            ans.Fill(GetType(frmMemberModifyAll)) = Sub(f)
                                                        Dim dlg = DirectCast(f, frmMemberModifyAll)
                                                        dlg.chkCompanyTitleTF.Checked = True
                                                        dlg.txtCompanyTitle.Text = "Acme Corp"
                                                        dlg.chkEtcInfo1TF.Checked = True
                                                        dlg.txtEtcInfo1.Text = strTag & " 기타1"
                                                        Dialogs.Click(dlg.btnOk)
                                                    End Sub
            ' Each row is ticked, since the bulk edit acts on the ticked rows of the edit tab.
            rows.ForEach(Sub(r) r.Checked = True)
            Dialogs.Click(list.btnModifyMemberModifyAll)
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Pump(200)
            Loop While (list.BackgroundWorker2.IsBusy OrElse list.pnlProgress.Visible) AndAlso sw.ElapsedMilliseconds < 10000
            ' fnTab reloads the edit tab, so the rows read next are the stored values, not the
            ' items from before the save.
            rows = fnTab(list, list.tabMemberListModify, list.lvMemberListModify)
            Dim lv As ListView = list.lvMemberListModify
            For Each r As ListViewItem In rows
                Assert.Equal(strTag & " 그룹", r.SubItems(list.chMemberGroupModify.Index).Text)
                Assert.Equal("남", r.SubItems(list.chGenderModify.Index).Text)
                Assert.Equal(strTag & " 기타1", r.SubItems(list.chEtc1Modify.Index).Text)
                Assert.Equal(strTag & " 기타2", r.SubItems(list.chEtc2Modify.Index).Text)
            Next
            ' Sorting by text length puts "0" (1 character) before "1,200" (5 characters), so the
            ' comparison does not depend on row order.
            Assert.Equal({"0", "1,200"}, rows.Select(Function(r) r.SubItems(list.chMemberPointModify.Index).Text).OrderBy(Function(t) t.Length).ToArray())
            list.txtSearchKeywordCompany.Text = strTag
            ' On the company tab, both members must show the new company name among their cells.
            Dim company As List(Of ListViewItem) = fnTab(list, list.tabCompanyList, list.lvMemberListCompany)
            Assert.Equal(2, company.Count)
            Assert.All(company, Sub(c) Assert.Contains(c.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(x) x.Text = "Acme Corp"))
            host.Dispose()
        End Using
    End Sub
    ' The member list's memo tab lists the memos of its dates (this month at first), by
    ' the date the memo window gives them; a memo dated last month is left out.
    <Fact>
    Public Sub MemoTabListsTheMemosOfItsDates()
        Session.SignIn()
        Dim strTag As String = "MM" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim intKey As Integer = fnAdd(strTag, "01055509009")
            ' One memo dated today and one dated a month back. Only the first falls in the memo
            ' tab's opening range.
            For Each dtm As Date In {Today, Today.AddMonths(-1)}
                Dim memo As New frmMemberMemoAdd(intKey)
                memo.Show()
                Dialogs.Pump(300)
                memo.txtMemberMemo.Text = strTag & " " & dtm.ToString("yyyy-MM-dd")
                ' The date is set after the text, and the tab filters by this date, not by when
                ' the memo was saved.
                memo.dtpMemoDate.Value = dtm
                Dialogs.Click(memo.btnOk)
                Dialogs.Pump(200)
                memo.Dispose()
            Next
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)
            list.txtMemoKeyword.Text = strTag
            Dim rows As List(Of ListViewItem) = fnTab(list, list.tabMemberMemo, list.lvMemberListMemo)
            Dim row As ListViewItem = rows.Single()
            ' The one row's cells must include the memo text that carries today's date.
            Assert.Contains(row.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = strTag & " " & Today.ToString("yyyy-MM-dd"))
            host.Dispose()
        End Using
    End Sub
    ' After sign-in has saved the settings (as start and sign-in do), the member popup
    ' still lays its detail tabs under the member's details (the default 세로 배치), within the
    ' window, instead of beside the 1016-px panel.
    <Fact>
    Public Sub MemberPopupKeepsItsTabsUnderTheDetailsAfterSettingsAreSaved()
        Session.SignIn()
        ' The program's folder with the Xml folder Main makes (the popup keeps its size there).
        Dim strOldPath As String = VARS.VARS_PATH
        ' A unique folder per run under the temp directory. VARS_PATH is put back and the folder
        ' deleted at the end.
        Dim strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "renrilia-view-" & Guid.NewGuid().ToString("N"))
        VARS.VARS_PATH = IO.Path.Combine(strFolder, "RenriLia")
        IO.Directory.CreateDirectory(IO.Path.Combine(VARS.VARS_PATH, "Xml"))
        Using New Dialogs()
            Dim intKey As Integer = fnAdd("MV" & Guid.NewGuid().ToString("N").Substring(0, 6), "01055510010")
            Dim frm As New frmMemberInfo(intKey)
            frm.Show()
            Dialogs.Pump(1000)
            Dim detail As ucMemberInfoDetail = frm.UcMemberInfoDetail1
            ' pnlBase docked to Top is the arrangement that puts the tabs under the details.
            Assert.Equal(DockStyle.Top, detail.pnlBase.Dock)
            ' The tab control must start inside the window's client width, not past its right
            ' edge.
            Assert.True(detail.TabControl1.Left < frm.ClientSize.Width)
            frm.Dispose()
        End Using
        VARS.VARS_PATH = strOldPath
        IO.Directory.Delete(strFolder, True)
    End Sub
    ' 자동 (the member number numbered) fills one more than the account's greatest member
    ' number.
    <Fact>
    Public Sub AutoMemberNumberIsTheNextOne()
        Session.SignIn()
        Using New Dialogs()
            ' The number is drawn from 900,000,000 to 999,999,998, because Next excludes
            ' 99,999,999. One more than it still has at most nine digits.
            Dim lngNo As Long = 900000000L + New Random().Next(0, 99999999)
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            ' The number is typed by hand for the member saved first. The automatic number in the
            ' second window must be one more than it.
            frm.txtMemberNo.Text = lngNo.ToString()
            frm.txtMemberName.Text = "번호회원 " & lngNo
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            Dim auto As New frmMemberAddNew()
            auto.Show()
            Dialogs.Pump(300)
            ' Ticking 자동 fills the number box. The pump lets the fill finish before it is read, so
            ' for 912345678 the box should read 912345679.
            auto.chkAutoMemberNo.Checked = True
            Dialogs.Pump(200)
            Assert.Equal((lngNo + 1).ToString(), auto.txtMemberNo.Text)
            auto.Dispose()
        End Using
    End Sub
    ' The All tab reads the member's latest sale (마지막 판매, 판매금액, 판매일자) and latest
    ' check-in (오늘출입, 마지막출입).
    <Fact>
    Public Sub MemberListReadsTheLastSaleAndCheckIn()
        Session.SignIn()
        Dim strTag As String = "MS" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intKey As Integer
        Using New Dialogs()
            ' The product price is 7000, which the list shows as "7,000" under 판매금액.
            HomeStatusTests.AddProduct(strTag & " 상품", 7000)
            intKey = fnAdd(strTag, "01055512012")
        End Using
        HomeStatusTests.Sell(intKey, strTag & " 상품")
        Using New Dialogs()
            ' Check-in at Now, so both 마지막출입 and 오늘출입 concern today.
            Dim attend As New frmMemberAttendAdd(intKey, 0, Now)
            attend.Show()
            Dialogs.Pump(300)
            Dialogs.Click(attend.btnOk)
            attend.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        Dim row As ListViewItem = fnFind(list, strTag).Single()
        ' The four columns are read by their headers' indexes: the product name, its price, and
        ' today's date in yyyy-MM-dd for both the last sale and the last check-in.
        Assert.Equal({strTag & " 상품", "7,000", Today.ToString("yyyy-MM-dd"), Today.ToString("yyyy-MM-dd")},
                     {list.chLastPayment, list.chLastPayPrice, list.chLastPayDate, list.chAttendLast}.Select(Function(c) row.SubItems(c.Index).Text).ToArray())
        ' Only that 오늘출입 has a value is checked, not what that value is.
        Assert.NotEqual("", row.SubItems(list.chAttendToday.Index).Text)
        host.Dispose()
    End Sub

    ' A locker is saved as the member's own (saved again, still one), and one that another
    ' member holds is refused with the window's message; 사물함 현황 lists it once.
    <Fact>
    Public Sub TakenLockerIsRefused()
        Session.SignIn()
        Dim strTag As String = "MK" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Next excludes its upper bound, so the locker number falls between 1000 and 2999.
        Dim intNumber As Integer = New Random().Next(1000, 3000)
        Using dialogs As New Dialogs()
            Dim keys As Integer() = {fnAdd(strTag & " 가", "01055513013"), fnAdd(strTag & " 나", "01055513014")}
            ' The first member saves the same locker twice, then the second member tries it once.
            For Each intKey As Integer In {keys(0), keys(0), keys(1)}
                Dim frm As New frmMemberLockerModify(intKey)
                frm.Show()
                Dialogs.Pump(300)
                frm.chkLockerTF.Checked = True
                ' The number typed into its box (its text box, as a user types), the box left, OK pressed.
                frm.nudLockerNumber.Controls.OfType(Of TextBox)().Single().Text = CStr(intNumber)
                ' OnLeave is protected, so it is called by reflection on nudLockerNumber. This
                ' makes the up-down act as if focus had left it after the number was typed.
                GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.nudLockerNumber, {EventArgs.Empty})
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
                ' OK is expected exactly when the member is 가. Her second save is accepted because
                ' the locker is her own. 나's save is refused and stays open without OK.
                Assert.Equal(intKey = keys(0), frm.DialogResult = DialogResult.OK)
                frm.Dispose()
            Next
            ' The refusal must have shown the window's message that the locker is in use.
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("사용중인 사물함입니다."))
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        list.txtLockerSearch.Text = strTag
        ' The locker tab is filtered by the tag. Its rows are loaded afresh through fnTab.
        Dim rows As List(Of ListViewItem) = fnTab(list, list.tabLockerList, list.lvMemberListLocker)
        ' From each row, the first cell that starts with the tag is the member's name. Only 가 may
        ' appear.
        Assert.Equal({strTag & " 가"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
        ' Single proves that saving twice left one locker row, and that row carries the number
        ' typed.
        Assert.Contains(CStr(intNumber), rows.Single().SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))
        host.Dispose()
    End Sub

    ' A member removed with 판매 ticked takes the sale along: the sales list no longer
    ' lists it.
    <Fact>
    Public Sub MemberRemovedWithSalesTicksRemovesTheSale()
        Session.SignIn()
        Dim strTag As String = "MD" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intKey As Integer
        Using New Dialogs()
            ' A 4000 product is sold to the member before the removal.
            HomeStatusTests.AddProduct(strTag & " 상품", 4000)
            intKey = fnAdd(strTag, "01055515015")
        End Using
        HomeStatusTests.Sell(intKey, strTag & " 상품")
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucPaymentList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' The sales tab is filtered by the tag, so the count below concerns this run's sale only.
        list.TabControl1.SelectedTab = list.tabPayment
        list.txtPayKeyword.Text = strTag
        ' fnRows clicks refresh and pumps every 300 ms until BackgroundWorker1 is idle, then
        ' returns the number of listed sales. This wait has no time limit.
        Dim fnRows As Func(Of Integer) = Function()
                                             Dialogs.Click(list.btnPaymentRefresh)
                                             Do
                                                 Dialogs.Pump(300)
                                             Loop While list.BackgroundWorker1.IsBusy
                                             Return list.lvPaymentPaymentList.Items.Count
                                         End Function
        ' One sale is listed before the member is removed.
        Assert.Equal(1, fnRows())
        Using New Dialogs()
            Dim frm As New frmMemberRemove(intKey)
            frm.Show()
            Dialogs.Pump(300)
            ' 판매 is ticked in the remove window, asking for the member's sales to go with her.
            frm.chkPayRemoveTF.Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
        End Using
        ' After the removal, the refreshed list has no sale for the tag.
        Assert.Equal(0, fnRows())
        host.Dispose()
    End Sub
    ' 회원 조회 → 회원 앨범 shows a member's registered photo in its tile: the frame art
    ' laid over the photo lets its pixels through.
    <Fact>
    Public Sub AlbumTileShowsItsPhoto()
        Session.SignIn()
        Dim strTag As String = "AL" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intKey As Integer
        Using New Dialogs()
            intKey = fnAdd(strTag, "01055507007")
        End Using
        ' A red photo registered for the member, in the file server's folder as the photo window uploads it.
        Dim intPhotoKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PHOTO_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey)))
        Dim strDir As String = IO.Directory.CreateDirectory(IO.Path.Combine(ServerFixture.FtpRoot, "ftp", "member", CStr(VARS.VARS_LOGIN_USER_KEY), "History")).FullName
        ' A 320×180 bitmap cleared to solid red, so the centre pixel tells the photo apart from
        ' any frame art.
        Using bmp As New Drawing.Bitmap(320, 180), g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
            g.Clear(Drawing.Color.Red)
            bmp.Save(IO.Path.Combine(strDir, "p_" & intPhotoKey & ".jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        ' fnTab is called only for its waits. It loads 전체 and then selects the album tab, and the
        ' rows it returns are not used.
        fnTab(list, list.tabAlbumList, list.lvMemberListAll)
        list.txtMemberSearchPhoto.Text = strTag
        Dialogs.Click(list.btnMemberSearchPhoto)
        ' Single requires exactly one album tile for the tag, a ucCounselItem.
        Dim tile As ucCounselItem = list.pnlGallery.Controls.OfType(Of ucCounselItem)().Single()
        Dim sw As Stopwatch = Stopwatch.StartNew()
        ' The picture arrives later. Polling continues until the attach panel's background image
        ' is set or 10 seconds pass.
        Do
            Dialogs.Pump(200)
        Loop While tile.pnlAttachImage.BackgroundImage Is Nothing AndAlso sw.ElapsedMilliseconds < 10000
        ' The tile as drawn: the frame over the photo, its middle the photo's red.
        Using shot As New Drawing.Bitmap(320, 180)
            ' DrawToBitmap renders btnImage, the layer drawn over the photo, into a 320×180
            ' bitmap.
            tile.btnImage.DrawToBitmap(shot, New Drawing.Rectangle(0, 0, 320, 180))
            ' (160, 90) is the centre pixel. R above 200 with G and B below 60 accepts red with
            ' JPEG loss, and the message shows the colour read on failure.
            Dim px As Drawing.Color = shot.GetPixel(160, 90)
            Assert.True(px.R > 200 AndAlso px.G < 60 AndAlso px.B < 60, px.ToString())
        End Using
        host.Dispose()
    End Sub
    ' 회원 정보's list shows the 부서 saved with the member (its company details).
    <Fact>
    Public Sub MemberInfoListShowsTheMembersDepartment()
        Session.SignIn()
        Dim strTag As String = "MJ" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            frm.txtMemberName.Text = strTag
            frm.txtMobile1.Text = "01055516016"
            frm.txtJobPart.Text = strTag & " 영업부"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        ' ucMemberInfo built with the tag as its keyword, so its list loads only this run's
        ' member.
        Dim info As New ucMemberInfo(strTag) With {.Dock = DockStyle.Fill}
        host.Controls.Add(info)
        host.Show()
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While (info.BackgroundWorkerList.IsBusy OrElse info.lvMember.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 10000
        ' The 부서 column, found through chJobPart's index, must show the department typed in the
        ' member window.
        Assert.Equal(strTag & " 영업부", info.lvMember.Items.Cast(Of ListViewItem)().Single().SubItems(info.chJobPart.Index).Text)
        host.Dispose()
    End Sub
    ' A wheel over 회원 정보's list while 새로고침 reloads it (emptied, its rows still to come)
    ' raises no error, and the list then shows the member again.
    <Fact>
    Public Sub MemberInfoListTakesAWheelWhileItReloads()
        Session.SignIn()
        Dim strTag As String = "MW" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            fnAdd(strTag, "01055516017")
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim info As New ucMemberInfo(strTag) With {.Dock = DockStyle.Fill}
        host.Controls.Add(info)
        host.Show()
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While (info.BackgroundWorkerList.IsBusy OrElse info.lvMember.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 10000
        ' 새로고침 starts a reload on BackgroundWorkerList.
        Dialogs.Click(info.btnRefresh)
        ' Meanwhile the loader waits for the window to run the query and empty the list; the wheel comes next.
        Threading.Thread.Sleep(1500)
        ' OnMouseWheel is protected, so it is invoked by reflection. BeginInvoke queues it on the
        ' screen's thread, where it runs during the next pump. A delta of -120 is one notch down
        ' at point (10, 10) of the list.
        Dim wheel As IAsyncResult = info.BeginInvoke(Sub() GetType(Control).GetMethod("OnMouseWheel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(info.lvMember, {New MouseEventArgs(MouseButtons.None, 0, 10, 10, -120)}))
        sw.Restart()
        Do
            Dialogs.Pump(200)
        Loop While (info.BackgroundWorkerList.IsBusy OrElse Not wheel.IsCompleted) AndAlso sw.ElapsedMilliseconds < 10000
        ' EndInvoke rethrows any exception the wheel raised, so an error there fails the test.
        info.EndInvoke(wheel)
        ' Once reloaded, the list again holds exactly the one member.
        Assert.Single(info.lvMember.Items)
        host.Dispose()
    End Sub
    ' 회원 조회's 회원 상태 narrows the list: 만기 회원 lists only the member saved as 만기.
    <Fact>
    Public Sub ExpiredStatusListsOnlyTheExpiredMember()
        Session.SignIn()
        Dim strTag As String = "MX" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            fnAdd(strTag & " 가", "01055516016")
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            frm.txtMemberName.Text = strTag & " 나"
            frm.txtMobile1.Text = "01055516017"
            ' Ticking chkEndTF saves the second member as 만기. The first member is saved without
            ' it.
            frm.chkEndTF.Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        fnTab(list, list.tabMemberListAll, list.lvMemberListAll)
        ' The status is chosen by its text before fnFind, so the search that fnFind runs applies
        ' it.
        ReserveTests.SelectText(list.cboMemberStatusAll, "만기 회원")
        Dim rows As List(Of ListViewItem) = fnFind(list, strTag)
        ' From each row, the first cell that starts with the tag is the name. Only 나, the 만기
        ' member, may remain.
        Assert.Equal({strTag & " 나"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
        host.Dispose()
    End Sub

    ' A tag chosen on 회원 조회 lists only the members that hold it.
    <Fact>
    Public Sub TagNarrowsTheMemberList()
        Session.SignIn()
        Dim strTag As String = "MG" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim tag As New frmConfigTagAdd()
            tag.Show()
            Dialogs.Pump(200)
            tag.txtTagName.Text = strTag & " 태그"
            Dialogs.Click(tag.btnOk)
            Dialogs.Pump(200)
            tag.Dispose()
            ' The combo lists are reloaded so that the new tag is offered in the member list's tag
            ' combo below.
            VARS_COMBO.fnInitDataSet()
            Dim intKey As Integer = fnAdd(strTag & " 가", "01055518018")
            fnAdd(strTag & " 나", "01055518019")
            Dim frm As New frmMemberTagModify(intKey)
            frm.Show()
            Dialogs.Pump(300)
            ' The new tag is ticked in the member's tag list by its text. Single fails if it is
            ' missing or listed twice.
            frm.lvTag.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strTag & " 태그").Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        fnTab(list, list.tabMemberListAll, list.lvMemberListAll)
        ' The tag is chosen by text before fnFind, so the search is narrowed by it.
        ReserveTests.SelectText(list.cboMemberTagAll, strTag & " 태그")
        Dim rows As List(Of ListViewItem) = fnFind(list, strTag)
        ' Only 가, the member holding the tag, may remain.
        Assert.Equal({strTag & " 가"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
        host.Dispose()
    End Sub

    ' A staff member without 모든 회원 조회, signed in, finds only the members whose
    ' 담당자 she is.
    <Fact>
    Public Sub StaffWithoutAllMembersSeesOnlyHerMembers()
        Session.SignIn()
        Dim strTag As String = "MF" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The staff id is the tag in lower case, and the password is "pw" plus that id. The same
        ' pair signs in further down.
        Dim strId As String = strTag.ToLowerInvariant()
        Try
            Using New Dialogs()
                Dim staff As New frmStaffAdd()
                staff.Show()
                Dialogs.Pump(300)
                staff.txtLoginName.Text = strTag & " 직원"
                staff.chkUseTF.Checked = True
                staff.txtLoginId.Text = strId
                ' The duplicate check runs before the password and OK, as the window asks for.
                Dialogs.Click(staff.btnDupliCheck)
                staff.txtLoginPwd.Text = "pw" & strId
                staff.txtLoginPwd2.Text = "pw" & strId
                ' 모든 회원 조회 is unticked, which limits what this staff member may list.
                staff.chkAllMemberShowTF.Checked = False
                Dialogs.Click(staff.btnOk)
                Dialogs.Pump(300)
                staff.Dispose()
                ' The combo lists are reloaded so the new staff member is offered as 담당자 in the
                ' member window.
                VARS_COMBO.fnInitDataSet()
                fnAdd(strTag & " 가", "01055519019")
                Dim frm As New frmMemberAddNew()
                frm.Show()
                Dialogs.Pump(300)
                frm.txtMemberName.Text = strTag & " 나"
                frm.txtMobile1.Text = "01055519020"
                ' 나 gets the new staff member as 담당자. The assertion confirms the pick took.
                ReserveTests.SelectText(frm.cboUserName, strTag & " 직원")
                Assert.Equal(strTag & " 직원", frm.cboUserName.Text)
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(200)
                frm.Dispose()
                ' Sign-in as the staff member, and the object it returns is disposed. The list
                ' below is then built under her account.
                Session.fnLogin(strId, "pw" & strId).Dispose()
            End Using
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            fnTab(list, list.tabMemberListAll, list.lvMemberListAll)
            Dim rows As List(Of ListViewItem) = fnFind(list, strTag)
            ' Only 나, whose 담당자 she is, may be found.
            Assert.Equal({strTag & " 나"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
            host.Dispose()
        Finally
            Using New Dialogs()
                ' Finally signs the fixture's account in again, so later tests do not run as this
                ' staff member even when an assertion here failed.
                Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            End Using
        End Try
    End Sub

    ' A member saved with a birthday on the 15th of the month given (no year).
    Private Sub fnAddBorn(strName As String, strMobile As String, strMonth As String)
        Dim frm As New frmMemberAddNew()
        frm.Show()
        Dialogs.Pump(300)
        frm.txtMemberName.Text = strName
        frm.txtMobile1.Text = strMobile
        ' The month lists fill when the window is first activated (a window manager's doing,
        ' which Xvfb has none of).
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {EventArgs.Empty})
        ' The month is chosen by its text, such as "3월", and the day is typed as 15. No year is
        ' set.
        ReserveTests.SelectText(frm.cboBirthMonth, strMonth)
        frm.txtBirthDay.Text = "15"
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        frm.Dispose()
    End Sub

    ' 회원 조회 → 기념일 lists, for the month chosen, the member whose birthday falls in it
    ' (from the birthday saved with the member) and not a member born in another month.
    <Fact>
    Public Sub AnniversaryTabListsTheMonthsBirthday()
        Session.SignIn()
        Dim strTag As String = "MB" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            fnAddBorn(strTag & " 가", "01055521021", "3월")
            fnAddBorn(strTag & " 나", "01055521022", "7월")
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        ' The anniversary tab is loaded before its month and keyword are set.
        fnTab(list, list.tabAnniDay, list.lvMemberListEvent)
        ' 3월 is chosen before the search, so only March birthdays are listed.
        ReserveTests.SelectText(list.cboEventMonth, "3월")
        list.txtSearchKeywordEvent.Text = strTag
        ' The event tab's own search button starts BackgroundWorker1. The loop waits for it, for
        ' up to 10 seconds.
        Dialogs.Click(list.btnSearchKeywordEvent)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dim rows As List(Of ListViewItem) = list.lvMemberListEvent.Items.Cast(Of ListViewItem)().ToList()
        ' Only 가, born in March, may be listed. 나, born in July, must not appear.
        Assert.Equal({strTag & " 가"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
        ' The row's cells must include the text that CUSTOM_NAME_BIRTH holds.
        Assert.Contains(CUSTOM_NAME_BIRTH, rows.Single().SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))
        host.Dispose()
    End Sub

    ' 상세 검색's 생일 range (this year's March) lists the member whose birthday falls in
    ' it, whatever year she was born, and not a member born in July.
    <Fact>
    Public Sub BirthdayRangeNarrowsTheDetailSearch()
        Session.SignIn()
        Dim strTag As String = "MD" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            fnAddBorn(strTag & " 가", "01055522021", "3월")
            fnAddBorn(strTag & " 나", "01055522022", "7월")
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        fnTab(list, list.tabMemberListAll, list.lvMemberListAll)
        ' The timer answers the modal frmMemberSearchOptions. It ticks the birthday range, sets it
        ' from this year's March 1 to March 31, and closes it with OK. Each tick handles every
        ' such window that is open and visible.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As frmMemberSearchOptions In Application.OpenForms.OfType(Of frmMemberSearchOptions)().Where(Function(d) d.Modal AndAlso d.Visible).ToList()
                                       f.chkBirthDateTF.Checked = True
                                       f.dtpBirthDate.fnSetStartDate = New Date(Today.Year, 3, 1)
                                       f.dtpBirthDate.fnSetEndDate = New Date(Today.Year, 3, 31)
                                       f.DialogResult = DialogResult.OK
                                   Next
                               End Sub
        ' The timer runs before the click, so it is already ticking when the options window opens
        ' from it.
        timer.Start()
        Dialogs.Click(list.btnMemberSearchDetailAll)
        ' The timer is disposed once the click has returned, so it cannot answer later windows.
        timer.Dispose()
        ' fnFind then searches for the tag. Only 가 is expected, so the birthday range from the
        ' options window must still narrow the result.
        Dim rows As List(Of ListViewItem) = fnFind(list, strTag)
        Assert.Equal({strTag & " 가"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
        host.Dispose()
    End Sub
    ' 회원 조회 scrolled to the right (to read 마지막 판매) and searched again lists its
    ' rows, time after time; the reload used to hang the program.
    <Fact>
    Public Sub MemberListReloadsAfterScrollingRight()
        Session.SignIn()
        Dim strTag As String = "MH" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            fnAdd(strTag, "01055516016")
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' Before any scrolling, the search must find the one member.
        Assert.Single(fnFind(list, strTag))
        ' The list's horizontal scroll bar paged to its right end, then 찾기.
        Dim bar As ScrollBar = CType(GetType(ListView).GetField("h_scroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(list.lvMemberListAll), ScrollBar)
        ' Forty rounds of scrolling right and searching. Each round must show the member again.
        For i As Integer = 1 To 40
            ' Maximum − LargeChange + 1 is the largest value a user can scroll to. For Maximum
            ' 1000 and LargeChange 300, that is 701.
            bar.Value = bar.Maximum - bar.LargeChange + 1
            Dialogs.Pump(300)
            ' 찾기, the window's events run without a pause while the list reloads.
            Dialogs.Click(list.btnMemberSearchAll)
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Application.DoEvents()
            Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
            ' After each reload, the list must hold exactly the member's name in SubItems(1).
            Assert.Equal({strTag}, list.lvMemberListAll.Items.Cast(Of ListViewItem)().Select(Function(r) r.SubItems(1).Text).ToArray())
        Next
        host.Dispose()
    End Sub
    ' 회원 연기 lists, for the keyword typed, a 연기 of a member's month pass with the
    ' member's name and the pass (as its 구분, name and end, which the 연기 moved).
    <Fact>
    Public Sub DelayListShowsTheMembersNameAndPass()
        Session.SignIn()
        Dim strTag As String = "MY" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            ' Two members, each with a month pass and a default 연기 named 출장. The keyword search
            ' must pick out 가's.
            For Each m In {(" 가", "01055523023"), (" 나", "01055523024")}
                Dim intKey As Integer = fnAdd(strTag & m.Item1, m.Item2)
                Dim intPayment As Integer = fnPass(intKey)
                ' frmMemberDelayAdd is given the member and the new pass's key, so the 연기 applies
                ' to that pass.
                Dim delay As New frmMemberDelayAdd(intKey, intPayment)
                delay.Show()
                Dialogs.Pump(300)
                delay.txtDelayName.Text = "출장"
                Dialogs.Click(delay.btnOk)
                Dialogs.Pump(200)
                delay.Dispose()
            Next
        End Using
        ' The account sells passes (a 기간 product), which the tab is shown for.
        VARS.VARS_PAYMENT_SERVICE_COUNT = 1
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        fnTab(list, list.tabMemberDelay, list.lvMemberDelay)
        list.txtDelayKeyword.Text = strTag & " 가"
        ' Searching for the full name "tag 가" must leave 나's 연기 out.
        Dialogs.Click(list.btnDelaySearch)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dim row As ListViewItem = list.lvMemberDelay.Items.Cast(Of ListViewItem)().Single()
        ' The columns are read by index. The name column, ColumnHeader37 and ColumnHeader35 must
        ' hold the member's name, 기간 and 1개월권.
        Assert.Equal({strTag & " 가", "기간", "1개월권"}, {list.chMemberNameDelay, list.ColumnHeader37, list.ColumnHeader35}.Select(Function(c) row.SubItems(c.Index).Text).ToArray())
        ' The 연기 (2 days by default) moved the pass's end.
        Assert.Contains(RiverControl.RcUserLib.fnFormatDate(Today.AddMonths(1).AddDays(2)), row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))
        host.Dispose()
    End Sub

    ' 회원 태그 lists the tag a member holds in its 회원 태그 column.
    <Fact>
    Public Sub TagTabShowsTheMembersTag()
        Session.SignIn()
        Dim strTag As String = "MZ" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim tag As New frmConfigTagAdd()
            tag.Show()
            Dialogs.Pump(200)
            tag.txtTagName.Text = strTag & " 태그"
            Dialogs.Click(tag.btnOk)
            Dialogs.Pump(200)
            tag.Dispose()
            ' The tag window is opened on the key that fnAdd returns for the new member.
            Dim frm As New frmMemberTagModify(fnAdd(strTag & " 가", "01055524024"))
            frm.Show()
            Dialogs.Pump(300)
            frm.lvTag.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strTag & " 태그").Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
        ' Tags are in use (설정's 태그 사용), which the tab is shown for.
        VARS_MENUUSE.VARS_USE_TAG_TF = True
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        ' From the tag tab's rows, the one whose name column is "tag 가" is picked.
        Dim row As ListViewItem = fnTab(list, list.tabMemberListTag, list.lvMemberListTag).Single(Function(r) r.SubItems(list.chMemberNameTag.Index).Text = strTag & " 가")
        ' ColumnHeader31, the 회원 태그 column, must hold the tag's name.
        Assert.Equal(strTag & " 태그", row.SubItems(list.ColumnHeader31.Index).Text)
        host.Dispose()
    End Sub

    ' 회원 태그 offers 성별 as 기간 does (the list copied onto itself first stays).
    <Fact>
    Public Sub TagTabOffersGender()
        Session.SignIn()
        ' Tags are in use (설정's 태그 사용), which the tab is shown for.
        VARS_MENUUSE.VARS_USE_TAG_TF = True
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' The gender combo's items must be exactly these three, in this order.
        Assert.Equal({"성별 선택", "남", "여"}, list.cboGenderTag.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray())
        host.Dispose()
    End Sub

    ' 담당자 chosen on 전체 회원 조회 lists only the members whose 담당자 she is.
    <Fact>
    Public Sub StaffChosenNarrowsTheMemberList()
        Session.SignIn()
        Dim strTag As String = "MS" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim staff As New frmStaffAdd()
            staff.Show()
            Dialogs.Pump(300)
            staff.txtLoginName.Text = strTag & " 직원"
            staff.chkUseTF.Checked = True
            ' The id is the tag in lower case. This test never signs in as this staff member.
            staff.txtLoginId.Text = strTag.ToLowerInvariant()
            Dialogs.Click(staff.btnDupliCheck)
            staff.txtLoginPwd.Text = "pw" & strTag
            staff.txtLoginPwd2.Text = "pw" & strTag
            Dialogs.Click(staff.btnOk)
            Dialogs.Pump(300)
            staff.Dispose()
            VARS_COMBO.fnInitDataSet()
            fnAdd(strTag & " 가", "01055523023")
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            frm.txtMemberName.Text = strTag & " 나"
            frm.txtMobile1.Text = "01055523024"
            ' 나 gets the new staff member as 담당자, and 가 gets none.
            ReserveTests.SelectText(frm.cboUserName, strTag & " 직원")
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        fnTab(list, list.tabMemberListAll, list.lvMemberListAll)
        ' The staff member is chosen as 담당자 by text before fnFind, so the search is narrowed by
        ' her.
        ReserveTests.SelectText(list.cboUserNameAll, strTag & " 직원")
        Dim rows As List(Of ListViewItem) = fnFind(list, strTag)
        ' Only 나, whose 담당자 she is, may remain.
        Assert.Equal({strTag & " 나"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
        host.Dispose()
    End Sub

    ' 그룹 chosen on 회원 메모 lists only the memos of the members in that group.
    <Fact>
    Public Sub GroupChosenNarrowsTheMemoTab()
        Session.SignIn()
        Dim strTag As String = "MN" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim group As New frmConfigGroupAdd()
            group.Show()
            Dialogs.Pump(200)
            group.txtGroupName.Text = strTag & " 그룹"
            Dialogs.Click(group.btnOk)
            Dialogs.Pump(200)
            group.Dispose()
            VARS_COMBO.fnInitDataSet()
            For Each strName As String In {strTag & " 가", strTag & " 나"}
                Dim frm As New frmMemberAddNew()
                frm.Show()
                Dialogs.Pump(300)
                frm.txtMemberName.Text = strName
                ' A different mobile for each name: 가 ends in 24, 나 in 25.
                frm.txtMobile1.Text = If(strName.EndsWith("가"), "01055524024", "01055524025")
                ' Only 가 is put in the new group. 나 stays in the group the window opens with.
                If strName.EndsWith("가") Then ReserveTests.SelectText(frm.cboMemberGroup, strTag & " 그룹")
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(200)
                ' The memo window is built with the member's key before the add window is
                ' disposed.
                Dim memo As New frmMemberMemoAdd(frm.fnGetMemberKey())
                frm.Dispose()
                memo.Show()
                Dialogs.Pump(300)
                memo.txtMemberMemo.Text = strName & " 메모"
                Dialogs.Click(memo.btnOk)
                Dialogs.Pump(200)
                memo.Dispose()
            Next
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        list.txtMemoKeyword.Text = strTag
        ' The group is chosen before fnTab, so entering the memo tab loads with both the keyword
        ' and the group.
        ReserveTests.SelectText(list.cboMemberGroupMemo, strTag & " 그룹")
        Dim rows As List(Of ListViewItem) = fnTab(list, list.tabMemberMemo, list.lvMemberListMemo)
        ' From each row, the first cell that ends with " 메모" is taken. Only 가's memo may be
        ' listed.
        Assert.Equal({strTag & " 가 메모"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.EndsWith(" 메모"))).ToArray())
        host.Dispose()
    End Sub

    ' 전체 회원 조회's toolbar 태그 opens the tag window of the member selected, and 일괄
    ' 수정's 태그 수정 the bulk tag window for the members ticked.
    <Fact>
    Public Sub TagButtonsOpenTheTagWindows()
        Session.SignIn()
        Dim strTag As String = "MI" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            fnAdd(strTag & " 가", "01055523023")
            fnAdd(strTag & " 나", "01055523024")
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' 나's row is selected, so the toolbar's 태그 button acts on her.
        fnFind(list, strTag).Single(Function(r) r.SubItems(1).Text = strTag & " 나").Selected = True
        Dialogs.Pump(100)
        Using ans As New ReserveTests.Answers()
            Dim strName As String = Nothing
            ' The handler records the name shown in the tag window and closes it with Cancel, so
            ' nothing is saved.
            ans.Fill(GetType(frmMemberTagModify)) = Sub(f)
                                                         strName = DirectCast(f, frmMemberTagModify).txtMemberName.Text
                                                         f.DialogResult = DialogResult.Cancel
                                                     End Sub
            Dialogs.Click(list.btnTagSet)
            ' The recorded name must contain 나's name, proving the window opened on the selected
            ' row.
            Assert.Contains(strTag & " 나", strName)
            list.txtMemberSearchModify.Text = strTag
            ' Both rows of the edit tab are ticked, so the bulk tag window has members to act on.
            For Each row As ListViewItem In fnTab(list, list.tabMemberListModify, list.lvMemberListModify)
                row.Checked = True
            Next
            ans.Fill(GetType(frmMemberTagModifyAll)) = Sub(f)
                                                            ' "all" records that the bulk tag window opened. It
                                                            ' is closed with Cancel without saving.
                                                            strName = "all"
                                                            f.DialogResult = DialogResult.Cancel
                                                        End Sub
            Dialogs.Click(list.btnModifyTagModifyAll)
            Assert.Equal("all", strName)
        End Using
        host.Dispose()
    End Sub

    ' The 문서 tab's refresh button lists a document added since it loaded, and a range
    ' chosen in its date box reloads it for that range.
    <Fact>
    Public Sub DocumentTabReloadsForTheChosenRange()
        Session.SignIn()
        Dim strTag As String = "MF" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intKey As Integer
        Using New Dialogs()
            intKey = fnAdd(strTag, "01055524025")
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        list.txtFileKeyword.Text = strTag
        ' The tab is empty for the tag before any document is added.
        Assert.Empty(fnTab(list, list.tabMemberDoc, list.lvMemberListFile))
        Dim strFolder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "renrilia-doc-" & Guid.NewGuid().ToString("N"))).FullName
        ' A small text file holding the tag is the document to upload.
        IO.File.WriteAllText(IO.Path.Combine(strFolder, "계약서.txt"), strTag)
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Using ftp As New OnlineCommunityTests.LocalFtp(), ans As New ReserveTests.Answers()
            Dim frm As New frmMemberFileAdd(intKey)
            ' The picker is driven as in NewPhotoUploadsAndIsListed: the folder is opened, then
            ' the file name is typed and open pressed until the dialog reports OK or 10 seconds
            ' pass.
            ans.Fill(GetType(CommonDialog).GetNestedType("DialogForm", flags)) =
                Sub(f)
                    Dim cboName = DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(frm.OpenFileDialog1), ComboBox)
                    Dim btnOpen = DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(frm.OpenFileDialog1), Button)
                    cboName.Text = strFolder
                    Dialogs.Click(btnOpen)
                    Dim sw As Stopwatch = Stopwatch.StartNew()
                    Do
                        Dialogs.Pump(200)
                        cboName.Text = "계약서.txt"
                        Dialogs.Click(btnOpen)
                    Loop Until f.DialogResult = DialogResult.OK OrElse sw.ElapsedMilliseconds > 10000
                End Sub
            frm.Show()
            Dialogs.Pump(300)
            ' btnFileOpen opens the picker that ans answers. OK then saves the chosen file for the
            ' member.
            Dialogs.Click(frm.btnFileOpen)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(500)
            frm.Dispose()
        End Using
        ' The rows once the reload that a step started has ended.
        Dim fnRows As Func(Of Integer) = Function()
                                             Dim sw As Stopwatch = Stopwatch.StartNew()
                                             Do
                                                 Dialogs.Pump(200)
                                             Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
                                             Dialogs.Pump(200)
                                             Return list.lvMemberListFile.Items.Count
                                         End Function
        ' Refresh is pressed once. The document added after the tab loaded must then be listed.
        Dialogs.Click(list.btnFileRefresh)
        Assert.Equal(1, fnRows())
        ' Last month chosen, one end at a time: the list reloads empty.
        Dim dteFirst As Date = Today.AddDays(1 - Today.Day)
        list.dtpFileDate.fnSetStartDate = dteFirst.AddMonths(-1)
        ' With only the start moved back to the first of last month, the end still includes today,
        ' so the document stays listed.
        Assert.Equal(1, fnRows())
        ' The end becomes the day before this month's first, which is last month's last day. The
        ' range no longer holds today, so the list reloads empty.
        list.dtpFileDate.fnSetEndDate = dteFirst.AddDays(-1)
        Assert.Equal(0, fnRows())
        host.Dispose()
    End Sub

    ' 일괄 수정's 일괄 연장 moves the end of each ticked member's pass by the days given; 회원 연기
    ' lists a row for each, naming the pass and its new end.
    <Fact>
    Public Sub BulkExtensionMovesEachTickedMembersPass()
        Session.SignIn()
        ' Set as in DelayListShowsTheMembersNameAndPass, so that the 연기 tab is shown.
        VARS.VARS_PAYMENT_SERVICE_COUNT = 1
        Dim strTag As String = "MX" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New ReserveTests.Answers()
            Dim payments As New List(Of Integer)
            For Each m In {(" 가", "01055524031"), (" 나", "01055524032")}
                Dim intKey As Integer = fnAdd(strTag & m.Item1, m.Item2)
                ' Each member gets a month pass, and the keys are kept to read the passes' end
                ' dates afterwards.
                payments.Add(fnPass(intKey))
            Next
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)
            list.txtMemberSearchModify.Text = strTag
            ' Every member in the edit tab for the tag is ticked before 일괄 연장.
            fnTab(list, list.tabMemberListModify, list.lvMemberListModify).ForEach(Sub(r) r.Checked = True)
            ans.Fill(GetType(frmMemberDelayAddAll)) = Sub(f)
                                                          Dim dlg = DirectCast(f, frmMemberDelayAddAll)
                                                          ' The handler for the bulk delay window sets 3 days,
                                                          ' names the 연기 휴관 and presses OK.
                                                          dlg.nudDelayDays.Value = 3
                                                          dlg.txtDelayName.Text = "휴관"
                                                          Dialogs.Click(dlg.btnOk)
                                                      End Sub
            Dialogs.Click(list.btnDelayAddAll)
            Dialogs.Pump(300)
            For Each intPayment As Integer In payments
                Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@PaymentKey", intPayment))
                ' Each pass ends 3 days after its first end, Today plus one month.
                Assert.Equal(Today.AddMonths(1).AddDays(3), CDate(dt.Rows(0)("LimitDate")).Date)
            Next
            list.txtDelayKeyword.Text = strTag
            Dim rows As List(Of ListViewItem) = fnTab(list, list.tabMemberDelay, list.lvMemberDelay)
            Assert.Equal(2, rows.Count)
            For Each row As ListViewItem In rows
                ' Each 연기 row shows, under 구분, 회원권 and 이용기간, the type 기간, the pass name and the
                ' moved end date as fnFormatDate writes it.
                Assert.Equal({"기간", "1개월권", RiverControl.RcUserLib.fnFormatDate(Today.AddMonths(1).AddDays(3))}, {"구분", "회원권", "이용기간"}.Select(Function(h) fnCell(list.lvMemberDelay, row, h)).ToArray())
            Next
            host.Dispose()
        End Using
    End Sub

    ' A 연기 edited from 2 days to 5 moves its pass's end by the 3 days more.
    <Fact>
    Public Sub EditedDelayMovesThePassByItsNewDays()
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = fnAdd("MZ" & Guid.NewGuid().ToString("N").Substring(0, 6), "01055524041")
            Dim intPayment As Integer = fnPass(intKey)
            ' 0 is the round that adds a new 연기 with the default days. -1 marks the round that
            ' looks up the stored 연기 and edits it.
            For Each intDelayKey As Integer In {0, -1}
                If intDelayKey = -1 Then
                    ' The member's first 연기 row gives the key of the 연기 just added.
                    intDelayKey = CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_DELAY_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                  New SqlClient.SqlParameter("@MemberKey", intKey)).Rows(0)("DelayKey"))
                End If
                ' A new 연기 passes the payment key and 연기 key 0. An edit passes payment 0 and the
                ' stored 연기 key.
                Dim delay As New frmMemberDelayAdd(intKey, If(intDelayKey = 0, intPayment, 0), intDelayKey)
                delay.Show()
                Dialogs.Pump(300)
                delay.txtDelayName.Text = "출장"
                ' The end is set to the start plus 4 days, which counts 5 days with both ends
                ' included, for example from the 3rd to the 7th.
                If intDelayKey <> 0 Then delay.dtpDelayEndDate.Value = delay.dtpDelayStartDate.Value.AddDays(4)
                Dialogs.Click(delay.btnOk)
                Dialogs.Pump(200)
                delay.Dispose()
            Next
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlClient.SqlParameter("@PaymentKey", intPayment))
            ' The pass ends 5 days past Today plus one month. The edit added the 3 days that 5 has
            ' over the default 2.
            Assert.Equal(Today.AddMonths(1).AddDays(5), CDate(dt.Rows(0)("LimitDate")).Date)
        End Using
    End Sub

    ' A staff member (id strTag lower-cased) without 모든 회원 조회, and the keys of two members: "가",
    ' and "나" whose 담당자 she is.
    Friend Shared Function fnStaffMembers(strTag As String) As Integer()
        ' The staff member is made through the staff window, as in
        ' StaffWithoutAllMembersSeesOnlyHerMembers, with 모든 회원 조회 unticked.
        Dim staff As New frmStaffAdd()
        staff.Show()
        Dialogs.Pump(300)
        staff.txtLoginName.Text = strTag & " 직원"
        staff.chkUseTF.Checked = True
        staff.txtLoginId.Text = strTag.ToLowerInvariant()
        Dialogs.Click(staff.btnDupliCheck)
        ' The password is "pw" plus the lower-cased tag, which is the pair the callers sign in
        ' with.
        staff.txtLoginPwd.Text = "pw" & strTag.ToLowerInvariant()
        staff.txtLoginPwd2.Text = "pw" & strTag.ToLowerInvariant()
        staff.chkAllMemberShowTF.Checked = False
        Dialogs.Click(staff.btnOk)
        Dialogs.Pump(300)
        staff.Dispose()
        ' The combo lists are reloaded so the new staff member can be chosen as 담당자.
        VARS_COMBO.fnInitDataSet()
        ' 가 is saved without a 담당자. 나 is then saved with the new staff member as hers.
        Dim intOther As Integer = fnAdd(strTag & " 가", "01055568001")
        Dim frm As New frmMemberAddNew()
        frm.Show()
        Dialogs.Pump(300)
        frm.txtMemberName.Text = strTag & " 나"
        frm.txtMobile1.Text = "01055568002"
        ReserveTests.SelectText(frm.cboUserName, strTag & " 직원")
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Dim intHers As Integer = frm.fnGetMemberKey()
        frm.Dispose()
        ' The keys come in a fixed order: index 0 for 가, the other member, and index 1 for 나,
        ' hers.
        Return {intOther, intHers}
    End Function

    ' A staff member without 모든 회원 조회 sees on 회원 메모 only her members' memos.
    <Fact>
    Public Sub StaffWithoutAllMembersSeesOnlyHerMembersMemos()
        Session.SignIn()
        Dim strTag As String = "MS" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            Using New Dialogs()
                Dim keys As Integer() = fnStaffMembers(strTag)
                For i As Integer = 0 To 1
                    Dim memo As New frmMemberMemoAdd(keys(i))
                    memo.Show()
                    Dialogs.Pump(300)
                    ' Each memo is named after its member, 가 for index 0 and 나 for index 1,
                    ' matching the order of the keys.
                    memo.txtMemberMemo.Text = strTag & {" 가", " 나"}(i) & " 메모"
                    Dialogs.Click(memo.btnOk)
                    Dialogs.Pump(200)
                    memo.Dispose()
                Next
                ' The memos are written under the fixture's account. Only then does the staff
                ' member sign in to read them.
                Session.fnLogin(strTag.ToLowerInvariant(), "pw" & strTag.ToLowerInvariant()).Dispose()
            End Using
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            list.txtMemoKeyword.Text = strTag
            Dim rows As List(Of ListViewItem) = fnTab(list, list.tabMemberMemo, list.lvMemberListMemo)
            ' Only 나's memo may be listed, because 가 has no 담당자.
            Assert.Equal({strTag & " 나 메모"}, rows.Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.EndsWith(" 메모"))).ToArray())
            host.Dispose()
        Finally
            Using New Dialogs()
                Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            End Using
        End Try
    End Sub

    ' On 판매 현황 she sees her member's sale and the non-member's (key -1), not the other's.
    <Fact>
    Public Sub StaffWithoutAllMembersSeesHerMembersAndNonMemberSales()
        Session.SignIn()
        Dim strTag As String = "MP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            Using New Dialogs()
                Dim keys As Integer() = fnStaffMembers(strTag)
                ' One sale each for 가, for 나 and for key -1, a non-member. Each product is named
                ' "tag key", for example "MPab12cd -1", so every sale is identified by a cell's
                ' text.
                For Each intKey As Integer In {keys(0), keys(1), -1}
                    ' CashCreditTF True makes these 외상 sales, so the 외상 tab further down has them
                    ' too.
                    DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                               New SqlClient.SqlParameter("@PaymentKey", 0), New SqlClient.SqlParameter("@MemberKey", intKey),
                                               New SqlClient.SqlParameter("@ProductName", strTag & " " & intKey), New SqlClient.SqlParameter("@PayCount", 1),
                                               New SqlClient.SqlParameter("@PayPrice", 1000), New SqlClient.SqlParameter("@SellDate", Now),
                                               New SqlClient.SqlParameter("@CashCreditTF", True))
                Next
                ' The staff member signs in after the sales are stored by the fixture's account.
                Session.fnLogin(strTag.ToLowerInvariant(), "pw" & strTag.ToLowerInvariant()).Dispose()
                Dim host As New Form With {.Width = 1300, .Height = 800}
                Dim list As New ucPaymentList With {.Dock = DockStyle.Fill}
                host.Controls.Add(list)
                host.Show()
                list.TabControl1.SelectedTab = list.tabPayment
                list.txtPayKeyword.Text = strTag
                Dialogs.Pump(500)
                Dialogs.Click(list.btnPaymentRefresh)
                Dim sw As Stopwatch = Stopwatch.StartNew()
                Do
                    Dialogs.Pump(200)
                Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
                Dim cells As List(Of String) = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().SelectMany(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text)).ToList()
                ' Filtering the fixed list keeps its order: 가, then 나, then -1. The expected pair
                ' therefore means 나 and -1 are present and 가 is not.
                Assert.Equal({strTag & " " & keys(1), strTag & " -1"}, {keys(0), keys(1), -1}.Select(Function(k) strTag & " " & k).Where(Function(t) cells.Contains(t)).ToArray())
                ' The 외상 tab's product summary keeps to her members as its list does.
                list.TabControl1.SelectedTab = list.tabCashCredit
                sw.Restart()
                Do
                    Dialogs.Pump(200)
                Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
                ' On the 외상 tab, each summary row's first column holds the product name.
                Dim names As List(Of String) = list.lvPaymentCashCreditStatus.Items.Cast(Of ListViewItem)().Select(Function(r) r.Text).ToList()
                Assert.Equal({strTag & " " & keys(1), strTag & " -1"}, {keys(0), keys(1), -1}.Select(Function(k) strTag & " " & k).Where(Function(t) names.Contains(t)).ToArray())
                host.Dispose()
            End Using
        Finally
            Using New Dialogs()
                Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            End Using
        End Try
    End Sub

    ' A member removed takes her 연기 rows along, as she takes her check-ins: 회원 연기
    ' lists none for her.
    <Fact>
    Public Sub RemovedMemberLeavesNoDelayRow()
        Session.SignIn()
        VARS.VARS_PAYMENT_SERVICE_COUNT = 1
        Dim strTag As String = "MR" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim intKey As Integer = fnAdd(strTag, "01055569001")
            ' A 연기 is made on a new pass. Then the member is removed with the remove window's
            ' options as they open.
            Dim delay As New frmMemberDelayAdd(intKey, fnPass(intKey))
            delay.Show()
            Dialogs.Pump(300)
            delay.txtDelayName.Text = strTag & " 휴관"
            Dialogs.Click(delay.btnOk)
            Dialogs.Pump(200)
            delay.Dispose()
            Dim frm As New frmMemberRemove(intKey)
            frm.Show()
            Dialogs.Pump(300)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        list.txtDelayKeyword.Text = strTag
        ' With the member gone, the 연기 tab lists nothing for her tag.
        Assert.Empty(fnTab(list, list.tabMemberDelay, list.lvMemberDelay))
        host.Dispose()
    End Sub

    ' The member screen opens on its first tab (판매) showing that tab's sales list at once, with
    ' the member's sale in it, without another tab chosen first.
    <Fact>
    Public Sub FirstTabShowsTheSalesListAtOnce()
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = fnAdd("MS" & Guid.NewGuid().ToString("N").Substring(0, 6), "01055570001")
            fnPass(intKey)
            Dim info As ucMemberInfo = fnShowMemberInfo(intKey)
            Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' Polling until the 판매 list has a row, for up to 10 seconds, without selecting any
            ' tab.
            Do
                Dialogs.Pump(200)
            Loop While detail.lvPayNewProduct.Items.Count = 0 AndAlso sw.ElapsedMilliseconds < 10000
            ' The screen must still be on its first tab, tabMemberPayNew.
            Assert.Same(detail.tabMemberPayNew, detail.TabControl1.SelectedTab)
            ' The first row's 내역 must be the pass that fnPass sold, 1개월권.
            Assert.Equal("1개월권", fnCell(detail.lvPayNewProduct, detail.lvPayNewProduct.Items(0), "내역"))
            Assert.True(detail.lvPayNewProduct.Visible)
            info.ParentForm.Dispose()
        End Using
    End Sub
    ' 회원 조회 → 회원 메모: a memo written in 회원 메모 등록 is removed there with 메모 삭제.
    <Fact>
    Public Sub MemoListRemovesAMemberMemo()
        Session.SignIn()
        Dim strTag As String = "MM" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim memo As New frmMemberMemoAdd(fnAdd(strTag, "01055572001"))
            memo.Show()
            Dialogs.Pump(300)
            memo.txtMemberMemo.Text = strTag & " 메모"
            Dialogs.Click(memo.btnOk)
            Dialogs.Pump(200)
            memo.Dispose()
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        list.txtMemoKeyword.Text = strTag
        Dim row As ListViewItem = fnTab(list, list.tabMemberMemo, list.lvMemberListMemo).Single()
        ' Reading Handle makes the list create its native window if it has not yet done so, before
        ' a row is selected.
        Dim h As IntPtr = list.lvMemberListMemo.Handle
        row.Selected = True
        Dialogs.Pump(200)
        ' The removal runs in a Dialogs scope given DialogResult.Yes, not the default that other
        ' scopes here use.
        Using New Dialogs(DialogResult.Yes)
            Dialogs.Click(list.btnMemoRemove)
            Dialogs.Pump(500)
        End Using
        ' Reloaded through fnTab, the memo tab holds nothing for the tag.
        Assert.Empty(fnTab(list, list.tabMemberMemo, list.lvMemberListMemo))
        host.Dispose()
    End Sub
    ' 정보 수정 saves the birth month the member was registered with: the month list is filled
    ' before her values load into it.
    <Fact>
    Public Sub EditKeepsTheBirthMonth()
        Session.SignIn()
        Dim strTag As String = "ME" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim add As New frmMemberAddNew()
            add.Show()
            Dialogs.Pump(300)
            add.txtMemberName.Text = strTag
            add.txtMobile1.Text = "01055573001"
            ' Only the month is chosen, 3월. It is the value that must survive the edit below.
            ReserveTests.SelectText(add.cboBirthMonth, "3월")
            Dialogs.Click(add.btnOk)
            Dialogs.Pump(200)
            Dim intKey As Integer = add.fnGetMemberKey()
            add.Dispose()
            Dim frm As New frmMemberAddNew(intKey, "")
            frm.Show()
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Pump(200)
            Loop While frm.txtMemberName.Text <> strTag AndAlso sw.ElapsedMilliseconds < 10000
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_SELECT_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey))
            ' BirthMonth must still be 3 after the unchanged save.
            Assert.Equal(3, CInt(dt.Rows(0)("BirthMonth")))
        End Using
    End Sub
    ' The All tab's latest sale and check-in go by their own date and time: a sale dated
    ' back (판매 일자) and a check-in at an earlier 임의 시간, each written last, are not the latest.
    <Fact>
    Public Sub MemberListLatestSaleGoesByItsOwnDate()
        Session.SignIn()
        Dim strTag As String = "MD" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intKey As Integer
        Using New Dialogs()
            HomeStatusTests.AddProduct(strTag & " 샴푸", 10000)
            HomeStatusTests.AddProduct(strTag & " 린스", 8000)
            intKey = fnAdd(strTag, "01055576001")
        End Using
        ' The shampoo is sold first, dated today.
        HomeStatusTests.Sell(intKey, strTag & " 샴푸")
        Dim sale As New frmMemberPaymentAddNew(intKey, 0, 0, 0, 0)
        ' Every 20 ms, each visible modal window is closed with OK. On the payment-method window,
        ' the sell date is first set to six days ago, so the rinse sale, though written second, is
        ' dated earlier.
        Using tmr As New Timer With {.Interval = 20}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                         If TypeOf f Is frmMemberPaymentAddMethod Then DirectCast(f, frmMemberPaymentAddMethod).dtpSellDate.Value = Today.AddDays(-6)
                                         f.DialogResult = DialogResult.OK
                                     Next
                                 End Sub
            tmr.Start()
            sale.Show()
            Dialogs.Pump(500)
            ' The rinse is chosen by clicking its product tile's title, matched by text.
            Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strTag & " 린스").txtProductTitle)
            Dialogs.Pump(200)
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
        End Using
        sale.Dispose()
        Using New Dialogs()
            ' 20 × 60 + 15 = 1215 minutes after midnight is 20:15, and 9 × 60 = 540 is 09:00. The
            ' 09:00 check-in is written last but is the earlier time.
            For Each intMinutes As Integer In {20 * 60 + 15, 9 * 60}
                Dim attend As New frmMemberAttendAdd(intKey)
                attend.Show()
                Dialogs.Pump(300)
                ' rsTimeDiv is unchecked so that the time picked in dtpAttendTime is the one
                ' saved.
                attend.rsTimeDiv.Checked = False
                attend.dtpAttendTime.Value = Today.AddMinutes(intMinutes)
                Dialogs.Click(attend.btnOk)
                attend.Dispose()
            Next
        End Using
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        Dim row As ListViewItem = fnFind(list, strTag).Single()
        ' The latest sale must be the shampoo at 10,000 dated today, and 오늘출입 must read 20:15, not
        ' 09:00.
        Assert.Equal({strTag & " 샴푸", "10,000", Today.ToString("yyyy-MM-dd"), "20:15"},
                     {list.chLastPayment, list.chLastPayPrice, list.chLastPayDate, list.chAttendToday}.Select(Function(c) row.SubItems(c.Index).Text).ToArray())
        host.Dispose()
    End Sub
    ' 회원 정보's 예약 내역 shows the member's latest booking by its day: one for an earlier day,
    ' booked after it, is not the latest.
    <Fact>
    Public Sub MemberInfoListShowsTheLatestBookingByItsDay()
        Session.SignIn()
        Dim strTag As String = "MR" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The host is shown first, since fnMemberReserveAdd takes it as its first argument.
        Dim host As New Form With {.Width = 1300, .Height = 800}
        host.Show()
        Using ans As New ReserveTests.Answers()
            Dim intKey As Integer = fnAdd(strTag, "01055576002")
            ' Each booking window is answered by pressing its OK.
            ans.Fill(GetType(frmMemberReserveAdd)) = Sub(f) Dialogs.Click(CType(f, frmMemberReserveAdd).btnOk)
            ' One booking is 20 days ahead at 10:00. The second, made afterwards, is only 10 days
            ' ahead.
            For Each intDays As Integer In {20, 10}
                Assert.True(FUNC_RESERVE.fnMemberReserveAdd(host, intKey, 0, Today.AddDays(intDays).AddHours(10).ToString("yyyy-MM-dd HH:mm:ss"), "", "", ""))
            Next
        End Using
        Dim info As New ucMemberInfo(strTag) With {.Dock = DockStyle.Fill}
        host.Controls.Add(info)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While (info.BackgroundWorkerList.IsBusy OrElse info.lvMember.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 10000
        ' The single row's 예약 내역 must be the 20-day booking, written with the date's default
        ' ToString.
        Assert.Equal(Today.AddDays(20).AddHours(10).ToString(), info.lvMember.Items.Cast(Of ListViewItem)().Single().SubItems(info.chReserveInfo.Index).Text)
        host.Dispose()
    End Sub

    ' A pass handed to another member (판매 현황 → 회원 변경) keeps its 연기: the pass's 연기 내역
    ' lists it under its new member.
    <Fact>
    Public Sub HandedPassKeepsItsDelay()
        Session.SignIn()
        VARS.VARS_PAYMENT_SERVICE_COUNT = 1
        Dim strTag As String = "MH" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using New Dialogs()
            Dim intFrom As Integer = fnAdd(strTag & " 가", "01055581001")
            Dim intTo As Integer = fnAdd(strTag & " 나", "01055581002")
            ' The pass is sold to 가, and its 연기 is made while it is still hers.
            Dim intPayment As Integer = fnPass(intFrom)
            Dim delay As New frmMemberDelayAdd(intFrom, intPayment)
            delay.Show()
            Dialogs.Pump(300)
            delay.txtDelayName.Text = strTag & " 휴관"
            Dialogs.Click(delay.btnOk)
            Dialogs.Pump(200)
            delay.Dispose()
            ' The call 회원 변경 makes once the new member is picked (src/ucPaymentList.PaymentBankingInstallInnoPayTabs.vb).
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_UPDATE_MEMBER", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@PaymentKey", intPayment), New SqlClient.SqlParameter("@OldMemberKey", intFrom),
                                       New SqlClient.SqlParameter("@MemberKey", intTo))
            ' The payment window is opened for the new member. Its 연기 list must include the 연기
            ' made under 가.
            Dim modify As New frmMemberPaymentModify2(intTo, intPayment)
            modify.Show()
            Dialogs.Pump(500)
            Assert.Contains(modify.lvMemberDelay.Items.Cast(Of ListViewItem)(), Function(it) it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(c) c.Text = strTag & " 휴관"))
            modify.Dispose()
        End Using
    End Sub

    ' 회원 정보 → 컬럼 변경: in 리스트 항목 편집, 호칭 hidden and 별명 widened and moved up; 회원 정보's
    ' list shows them so once the window closes.
    <Fact>
    Public Sub MemberInfoColumnsHiddenWidenedAndMoved()
        Session.SignIn()
        Dim host As New Form With {.Width = 1300, .Height = 800}
        ' An empty keyword, since only the column layout is checked.
        Dim info As New ucMemberInfo("") With {.Dock = DockStyle.Fill}
        host.Controls.Add(info)
        host.Show()
        Dialogs.Pump(500)
        Using ans As New ReserveTests.Answers()
            ans.Fill(GetType(frmListColumnModify)) = Sub(f)
                                                        Dim frm As frmListColumnModify = CType(f, frmListColumnModify)
                                                        ' fnPick clears the selection and selects every item
                                                        ' with the given text.
                                                        Dim fnPick = Sub(strText As String)
                                                                         frm.lvListColumn.SelectedItems.Clear()
                                                                         frm.lvListColumn.Items.Cast(Of ListViewItem)().Where(Function(it) it.Text = strText).ToList().ForEach(Sub(it) it.Selected = True)
                                                                     End Sub
                                                        ' 호칭 is picked and hidden. Then 별명 is picked,
                                                        ' widened and moved up one place before the window
                                                        ' closes.
                                                        fnPick("호칭")
                                                        Dialogs.Click(frm.btnVisibleChange)
                                                        fnPick("별명")
                                                        Dialogs.Click(frm.btnWidthChange)
                                                        Dialogs.Click(frm.btnOrderUp)
                                                        Dialogs.Click(frm.btnCancel)
                                                    End Sub
            Dialogs.Click(info.btnListColumnModify)
            Dialogs.Pump(300)
        End Using
        ' The hidden 호칭 must have width 0, and the widened 별명 width 100.
        Assert.Equal({0, 100}, {info.chCallName.Width, info.chNickName.Width})
        ' 별명 must come before 호칭 in display order after the move.
        Assert.True(info.chNickName.DisplayIndex < info.chCallName.DisplayIndex)
        host.Dispose()
    End Sub
End Class
