' Counselling and attendance: a counsel with a reply found in the counsel list; members
' checked in by hand and through the automatic check-in window, seen in the attendance list.
Imports System.Data.SqlClient

''' <summary>
''' The Program collection attribute puts this class in one xUnit collection, so its tests share
''' that collection's fixture and do not run in parallel with the other classes in the same
''' collection.
''' </summary>
<Collection("Program")>
Public Class CounselAttendTests
    ''' <summary>
    ''' Holds the ServerFixture that xUnit hands in for the Program collection; every test in the
    ''' class gets the same instance.
    ''' </summary>
    Private ReadOnly fixture As ServerFixture

    ''' <summary>
    ''' xUnit calls this constructor once per test with the collection's shared fixture, so nothing
    ''' set up here survives from one test to the next except what the fixture itself keeps.
    ''' </summary>
    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>A member added as the member forms add one (CS_MEMBER_INSERT with member key 0).</summary>
    Private Shared Function fnAddMember(strName As String, strCardNumber As String) As Integer
        ' The procedure's scalar result is converted with CInt and returned as the new member's
        ' key, which later calls pass as @MemberKey. An empty strCardNumber gives a member with no
        ' card, and only the card tests pass a number here. A CInt failure (for example a DBNull
        ' result) throws and fails the calling test at once.
        Return CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_INSERT",
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@MemberKey", 0),
                        New SqlParameter("@MemberGroupKey", 0),
                        New SqlParameter("@MemberNo", ""),
                        New SqlParameter("@MemberName", strName),
                        New SqlParameter("@Gender", 1),
                        New SqlParameter("@Mobile1", "01055501234"),
                        New SqlParameter("@CardNumber", strCardNumber),
                        New SqlParameter("@RegDate", Now),
                        New SqlParameter("@EndTF", False)))
    End Function

    ''' <summary>
    ''' Clicks the side menu's label rather than the item, then reads back the one control of type T
    ''' in the main window's container. Single throws if the click left no such control or left more
    ''' than one, so opening the same menu twice in a test would fail here.
    ''' </summary>
    Private Shared Function fnOpenMenu(Of T As UserControl)(main As frmMainMdi5, menu As ucMenuItem) As T
        Dialogs.Click(menu.lblMenuItem)
        Dialogs.Pump(2500)
        ' OfType filters the container's controls by type, so any other page already docked there
        ' is ignored.
        Return main.pnlMainContainer.Controls.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Maps each list item to the DataRow that its RcCode tag returns, so tests read columns by
    ''' name instead of by subitem position. Every item's Tag must hold an RcCode, or the cast
    ''' throws.
    ''' </summary>
    Private Shared Function fnRows(lv As ListView) As IEnumerable(Of DataRow)
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow())
    End Function

    ''' <summary>
    ''' Flow: add a counsel by hand, find it in the counsel table by its contents, answer it in the
    ''' reply window, then refresh the table and read the stored answer.
    ''' </summary>
    <Fact>
    Public Sub CounselWithReplyIsFoundInCounselList()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("상담고객 한지민", "")
            ' Six hex characters of a new Guid make the contents unique to this run, so the Single
            ' lookup below cannot match a counsel left by an earlier run.
            Dim strContents As String = "두피 관리 상담 " & Guid.NewGuid().ToString("N").Substring(0, 6)

            ' The 0 after the member key is the same value the other tests pass when they add a
            ' new counsel.
            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            add.txtCounselContents.Text = strContents
            Dialogs.Click(add.btnOk)
            ' DialogResult is OK only when the form accepted the input, so a refused save fails
            ' here rather than later in the list.
            Assert.Equal(DialogResult.OK, add.DialogResult)
            add.Dispose()

            ' The counsel list is opened only after the counsel exists, so its first load already
            ' includes it.
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            ' Searches every subitem of every row for the unique contents; Single fails if the row
            ' is missing or shown twice.
            Dim item As ListViewItem = counsel.lvCounselMember.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strContents))
            Assert.Contains(item.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "상담고객 한지민")
            ' The counsel key comes from the row behind the list item, not from a column, and is
            ' the key the reply window and the refreshed list are checked against.
            Dim intCounselKey As Integer = CInt(CType(item.Tag, RiverControl.RcCode).fnCodeRow()("CounselKey"))

            Dim reply As New frmMemberCounselReply(intMemberKey, intCounselKey)
            reply.Show()
            Dialogs.Pump(500)
            ' The reply window must load the same contents that were saved, which shows it read
            ' the counsel by the key passed in.
            Assert.Equal(strContents, reply.txtCounselContents.Text)
            reply.txtCounselSolution.Text = "주 1회 두피 스케일링을 권합니다."
            Dialogs.Click(reply.btnOk)
            Assert.Equal(DialogResult.OK, reply.DialogResult)
            ' The completion message is looked for among the strings collected in dialogs.Seen;
            ' the Contains check lets the message carry extra text around it.
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상담 답변이 완료되었습니다"))
            reply.Dispose()

            ' Without the refresh the list would still hold the rows loaded before the reply, and
            ' CounselSolution would be empty.
            Dialogs.Click(counsel.btnCounselRefresh)
            Dialogs.Pump(1500)
            ' Looks the row up by its key rather than by its contents, so the check holds even if
            ' the list now shows other counsels with the same text.
            Dim row As DataRow = fnRows(counsel.lvCounselMember).Single(Function(r) CInt(r("CounselKey")) = intCounselKey)
            Assert.Equal("주 1회 두피 스케일링을 권합니다.", row("CounselSolution").ToString())
            main.Dispose()
        End Using
    End Sub

    ''' <summary>Types a number into the automatic check-in window as a keyboard reader does, then Enter.</summary>
    Private Shared Sub sbType(frm As Form, strText As String)
        ' Looks up the protected Control.OnKeyPress by reflection. Invoking it on the form raises
        ' the form's own KeyPress event for each character, as a keyboard-style reader would,
        ' without needing focus or a real keyboard.
        Dim onKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' vbCr is appended so the last character sent is Enter, which ends the number; for
        ' "123456" the loop sends 7 key presses in all.
        For Each c As Char In strText & vbCr
            onKeyPress.Invoke(frm, {New KeyPressEventArgs(c)})
        Next
        Dialogs.Pump(500)
    End Sub

    ''' <summary>
    ''' Three members are checked in by hand; the one with a card and a pass is then scanned twice
    ''' in the check-in window, and the attendance list must show all three for today.
    ''' </summary>
    <Fact>
    Public Sub MembersCheckedInByHandAndByNumberAreInTodaysList()
        Session.SignIn()
        Using dialogs As New Dialogs()
            ' Random.Next excludes its upper bound, so the card is a six-digit number from 100000
            ' to 999998; a clash with another member's card is unlikely but not ruled out.
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            Dim intKeyA As Integer = fnAddMember("출석회원 가람", "")
            Dim intKeyB As Integer = fnAddMember("출석회원 나래", "")
            Dim intKeyC As Integer = fnAddMember("출석회원 다솜", strCard)
            ' The card check-in lets in a member with a valid pass (a month's pass, as the pass window records it).
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKeyC),
                                       New SqlParameter("@ProductName", "1개월권"), New SqlParameter("@ProductType", 1),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))

            ' 다솜 too is checked in by hand, so her card reads an exit, then "already".
            For Each intKey As Integer In {intKeyA, intKeyB, intKeyC}
                ' The third argument is the time of the check-in; Now makes every hand check-in
                ' fall on today, which the filter on AttendDate below depends on.
                Dim add As New frmMemberAttendAdd(intKey, 0, Now)
                add.Show()
                Dialogs.Pump(300)
                Dialogs.Click(add.btnOk)
                Assert.Equal(DialogResult.OK, add.DialogResult)
                add.Dispose()
            Next

            ' The main window is created before the check-in window so it can be set as that
            ' window's owner.
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            ' Owner is set to main, which links the check-in window to the main window; the later
            ' tools-menu test opens it through the menu instead.
            Dim auto As New frmAutoAttendCheck() With {.Owner = main}
            auto.Show()
            Dialogs.Pump(500)
            ' The first scan follows 다솜's hand check-in, so the window records an exit and names
            ' her in the member box.
            sbType(auto, strCard)
            Assert.Equal("출석회원 다솜님께서 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "하였습니다.", auto.txtCardNumber.Text)
            Assert.Equal("출석회원 다솜", auto.txtMemberName.Text)
            ' A second scan right after the exit is refused with the already-registered text, and
            ' the assert shows no new entry was written.
            sbType(auto, strCard)
            Assert.Equal("이미 출입 등록을 하였습니다.", auto.txtCardNumber.Text)
            auto.Close()

            ' Opening the attendance page after the scans means its first load includes the card's
            ' exit as well as the three hand check-ins.
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            Dialogs.Click(attend.btnAttendListRefresh)
            Dialogs.Pump(1500)
            ' Keeps only rows dated today whose names carry this test's prefix, so rows from other
            ' tests or days are ignored.
            Dim rows As List(Of DataRow) = fnRows(attend.lvAttendList).Where(Function(r) CDate(r("AttendDate")).Date = Today AndAlso r("MemberName").ToString().StartsWith("출석회원")).ToList()
            ' Distinct is needed because 다솜 has two rows (her hand entry and the card's exit);
            ' OrderBy then puts the names as 가람, 나래, 다솜 to match the expected array.
            Assert.Equal({"출석회원 가람", "출석회원 나래", "출석회원 다솜"}, rows.Select(Function(r) r("MemberName").ToString()).Distinct().OrderBy(Function(n) n))
            ' Every row, the card's exit too, has its key (수정 reads it).
            Assert.All(rows, Sub(r) Assert.True(CInt(r("AttendKey")) > 0))
            main.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' A number that matches no member must be refused and must add no row to the window's own
    ''' attendance list.
    ''' </summary>
    <Fact>
    Public Sub CheckInWindowTellsANumberThatMatchesNoMember()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim auto As New frmAutoAttendCheck()
            auto.Show()
            Dialogs.Pump(500)
            ' The row count is read before the scan so the later assert shows the refusal wrote
            ' nothing, whatever rows earlier tests left.
            Dim intRows As Integer = auto.lvAttendList.Items.Count
            ' The test expects this number to match no member, since no test here adds a card with
            ' it.
            sbType(auto, "000999111")
            Assert.Equal("일치하는 정보가 없습니다.", auto.txtCardNumber.Text)
            Assert.Equal(intRows, auto.lvAttendList.Items.Count)
            auto.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The counsel window and the reply window each refuse an OK while their text box is empty,
    ''' then accept once it is filled.
    ''' </summary>
    <Fact>
    Public Sub CounselWithoutContentsOrReplyWithoutAnswerIsRefused()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("상담고객 빈칸", "")
            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            ' Contents are still empty here, so the OK must leave DialogResult other than OK and
            ' produce the contents warning.
            Dialogs.Click(add.btnOk)
            Assert.NotEqual(DialogResult.OK, add.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상담 내용을 입력하여 주세요"))
            add.txtCounselContents.Text = "답변 없는 상담"
            ' The same window, now filled, must accept the save; the refused attempt above left it
            ' open and usable.
            Dialogs.Click(add.btnOk)
            Assert.Equal(DialogResult.OK, add.DialogResult)
            add.Dispose()

            ' The member was just added, so CS_MEMBER_COUNSEL_SELECT for that key returns one row,
            ' and Single fails if the save wrote none or two.
            Dim row As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_COUNSEL_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@MemberKey", intMemberKey)).Rows.Cast(Of DataRow)().Single()
            Dim reply As New frmMemberCounselReply(intMemberKey, CInt(row("CounselKey")))
            reply.Show()
            Dialogs.Pump(500)
            ' txtCounselSolution is left empty, so this OK is refused with the answer warning.
            Dialogs.Click(reply.btnOk)
            Assert.NotEqual(DialogResult.OK, reply.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("답변 내용을 입력하여 주세요"))
            reply.Dispose()
        End Using
    End Sub
    ' A reply saved from the multiline box (CRLF breaks) opens again with the same breaks,
    ' and saving it again stores it unchanged (no CR is added at each break).
    <Fact>
    Public Sub ReplyWithLineBreaksOpensAndSavesUnchanged()
        ' The reply window is opened twice on the same counsel: the first pass saves a two-line
        ' answer, the second checks it loads unchanged and saves it again.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("상담고객 줄바꿈", "")
            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            add.txtCounselContents.Text = "줄바꿈 상담"
            Dialogs.Click(add.btnOk)
            Assert.Equal(DialogResult.OK, add.DialogResult)
            add.Dispose()

            ' vbCrLf is the break a multiline TextBox uses, so the stored text must keep exactly
            ' CR LF between the two lines.
            Dim strSolution As String = "첫 줄" & vbCrLf & "둘째 줄"
            Dim intCounselKey As Integer = CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_COUNSEL_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@MemberKey", intMemberKey)).Rows.Cast(Of DataRow)().Single()("CounselKey"))
            ' Loop pass 1 writes the text; pass 2 only checks the loaded text and saves it as it
            ' stands.
            For i As Integer = 1 To 2
                Dim reply As New frmMemberCounselReply(intMemberKey, intCounselKey)
                reply.Show()
                Dialogs.Pump(500)
                ' On the second pass an extra CR at the break would make the loaded text one
                ' character longer and fail this assert.
                If i = 1 Then reply.txtCounselSolution.Text = strSolution Else Assert.Equal(strSolution, reply.txtCounselSolution.Text)
                Dialogs.Click(reply.btnOk)
                Assert.Equal(DialogResult.OK, reply.DialogResult)
                reply.Dispose()
            Next
            ' Read straight from the database after both saves, so the check covers what was
            ' stored, not only what the window shows.
            Dim row As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_COUNSEL_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@MemberKey", intMemberKey)).Rows.Cast(Of DataRow)().Single()
            Assert.Equal(strSolution, row("CounselSolution").ToString())
        End Using
    End Sub
    ' Card check-in from the main window's tools menu (its own window, the handlers the
    ' main window joins): a member's card checks in and the main window opens the member; an unknown
    ' card is refused. Neither ends the program.
    <Fact>
    Public Sub CardCheckInFromToolsMenu()
        ' The check-in window is opened from the main window's tools menu; a known card is let in,
        ' an unknown one refused, and the main window must still be visible afterwards.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            Dim intKey As Integer = fnAddMember("카드회원 라온", strCard)
            ' A valid pass, as the pass window records it: the card check-in lets in only such a member.
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey),
                                       New SqlParameter("@ProductName", "1개월권"), New SqlParameter("@ProductType", 1),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            ' PerformClick runs the menu item's click handler as a user click would.
            main.mnuCardAttend.PerformClick()
            Dialogs.Pump(500)
            ' The window is found among the application's open forms; Single fails if the menu
            ' opened none or if one was left open by an earlier step.
            Dim auto As frmAutoAttendCheck = Application.OpenForms.OfType(Of frmAutoAttendCheck)().Single()
            sbType(auto, strCard)
            ' The longer wait after the scan comes before reading the member list and result text.
            Dialogs.Pump(1500)
            Assert.Equal("카드회원 라온님께서 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & "하였습니다.", auto.txtCardNumber.Text)
            ' The member's key must appear in the window's own list of check-ins after the entry.
            Assert.Contains(fnRows(auto.lvAttendList), Function(r) CInt(r("MemberKey")) = intKey)
            sbType(auto, "000999111")
            Assert.Equal("일치하는 정보가 없습니다.", auto.txtCardNumber.Text)
            ' Both the accepted and the refused scan must leave the main window open.
            Assert.True(main.Visible)
            auto.Close()
            main.Dispose()
        End Using
    End Sub
    ' The counsel list reads its dates and status (a counsel of today in another status,
    ' and a range of yesterday, are left out), and a row of 상담중 현황 is picked with its member.
    <Fact>
    Public Sub CounselListFiltersAndInProgressRowClick()
        ' Two counsels for one member, one 처리중 and one 처리완료, check the table's status and date
        ' filters, then a row picked in 상담중 현황 must set the page's member.
        Session.SignIn()
        Using dialogs As New Dialogs()
            ' The tag starts every counsel text of this test, so fnMine can pick them out from the
            ' rows of other tests.
            Dim strTag As String = "CL" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 상담", "")
            For Each strStatus As String In {"처리중", "처리완료"}
                Dim add As New frmMemberCounselAdd(intKey, 0)
                add.Show()
                Dialogs.Pump(300)
                ' ReserveTests.SelectText chooses the combo item by its text, so the status is set
                ' as a user would pick it.
                ReserveTests.SelectText(add.cboCounselStatus, strStatus)
                add.txtCounselContents.Text = strTag & " " & strStatus
                Dialogs.Click(add.btnOk)
                add.Dispose()
            Next
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            ' A lambda, so each call reads the list again after a refresh instead of holding the
            ' rows of one load.
            Dim fnMine = Function() fnRows(counsel.lvCounselMember).Where(Function(r) r("CounselContents").ToString().StartsWith(strTag)).Select(Function(r) r("CounselContents").ToString()).ToList()
            ' With the status filter on 처리중, only the first of the two counsels should remain
            ' after refresh.
            ReserveTests.SelectText(counsel.cboCounselStatus, "처리중")
            Dialogs.Click(counsel.btnCounselRefresh)
            Dialogs.Pump(1500)
            Assert.Equal({strTag & " 처리중"}, fnMine())
            ' The status filter stays on 처리중 and the range is moved to yesterday alone; both
            ' counsels were made today, so none of them may remain.
            counsel.dtpCounselDate.fnSetStartDate = Today.AddDays(-1)
            counsel.dtpCounselDate.fnSetEndDate = Today.AddDays(-1)
            Dialogs.Click(counsel.btnCounselRefresh)
            Dialogs.Pump(1500)
            Assert.Empty(fnMine())

            counsel.TabControl1.SelectedTab = counsel.tabCounseling
            Dialogs.Pump(1500)
            ' First rather than Single, since the test only needs one in-progress row for this
            ' member to select.
            Dim item As ListViewItem = counsel.lvCounselCounseling.Items.Cast(Of ListViewItem)().First(Function(i) CInt(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("MemberKey")) = intKey)
            item.Selected = True
            Dialogs.Pump(300)
            ' Reads the page's private intMemberKey by reflection, since selecting a row is
            ' expected to set it and nothing public shows it.
            Assert.Equal(intKey, CInt(GetType(ucCounselList).GetField("intMemberKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(counsel)))
            main.Dispose()
        End Using
    End Sub

    ' A non-member's counsel, from the main window's non-member menu, is saved, and it
    ' and a non-member's booking show the display name set in 비회원 표시명 변경, and are found by it
    ' in 상담 현황's and 목록 보기's 검색.
    <Fact>
    Public Sub NonMemberCounselAndBookingShowTheDisplayName()
        ' A non-member display name is saved first, then a non-member counsel and booking are made
        ' from the main window's menus; both must show that name and be found by it in each list's
        ' search.
        Session.SignIn()
        ' ReserveTests.Answers collects the messages shown (in ans.Seen) and runs the Fill
        ' handlers registered below when a form of the given type opens.
        Using ans As New ReserveTests.Answers()
            Dim strTag As String = "NM" & Guid.NewGuid().ToString("N").Substring(0, 6)
            ' Saving the tag-bearing name first makes the name unique to this run, so the later
            ' searches can expect exactly one hit.
            Dim rename As New frmNonMemberModify()
            rename.Show()
            Dialogs.Pump(300)
            rename.txtNewName.Text = strTag & " 손님"
            Dialogs.Click(rename.btnOk)
            rename.Dispose()
            ' The main window is given a fixed size of 1600 by 1000 before it is shown.
            Dim main As New frmMainMdi5() With {.Width = 1600, .Height = 1000}
            main.Show()
            Dialogs.Pump(1500)
            ' Handler for the counsel form the non-member menu opens: it fills unique contents and
            ' clicks OK. If the form is still visible after OK it sets Cancel, so a refused save
            ' closes the form instead of leaving it waiting.
            ans.Fill(GetType(frmMemberCounselAdd)) = Sub(f)
                                                            CType(f, frmMemberCounselAdd).txtCounselContents.Text = strTag & " 전화 문의"
                                                            Dialogs.Click(CType(f, frmMemberCounselAdd).btnOk)
                                                            If f.Visible Then f.DialogResult = DialogResult.Cancel
                                                        End Sub
            ' Handler for the booking form: books tomorrow at 10:00 through the hour and minute
            ' lists, then clicks OK; a form still open afterwards is cancelled the same way as the
            ' counsel form.
            ans.Fill(GetType(frmMemberReserveAdd)) = Sub(f)
                                                            Dim frm As frmMemberReserveAdd = CType(f, frmMemberReserveAdd)
                                                            frm.dtpReserveDate.Value = Today.AddDays(1)
                                                            SelectCode(frm.lbReserveTimeHour, 10)
                                                            SelectCode(frm.lbReserveTimeMinute, 0)
                                                            Dialogs.Click(frm.btnOk)
                                                            If f.Visible Then f.DialogResult = DialogResult.Cancel
                                                        End Sub
            main.mnuNonCounselAdd.PerformClick()
            Dialogs.Pump(500)
            main.mnuNonReserveAdd.PerformClick()
            Dialogs.Pump(500)
            ' The menus must not ask for a member first, which shows they open the forms for a
            ' non-member.
            Assert.DoesNotContain(ans.Seen, Function(s) s.Contains("회원을 먼저 선택하여 주세요"))

            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            ' Finds the counsel by its unique contents through the row behind each item; subitem 1
            ' is then the name column the test checks.
            Dim item As ListViewItem = counsel.lvCounselMember.Items.Cast(Of ListViewItem)().Single(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow()("CounselContents").ToString() = strTag & " 전화 문의")
            Assert.Equal(strTag & " 손님", item.SubItems(1).Text)
            ' Searching by the display name must return only this counsel, because the name
            ' carries this run's tag.
            counsel.txtSearchKeyword.Text = strTag & " 손님"
            Dialogs.Click(counsel.btnKeywordSearch)
            Dialogs.Pump(1500)
            Assert.Single(counsel.lvCounselMember.Items)

            ' On the booking page the today tab's date range is set to tomorrow, where the booking
            ' was made, before looking for it.
            Dim reserve As ucReserveList = fnOpenMenu(Of ucReserveList)(main, main.btnReserve)
            reserve.TabControl1.SelectedTab = reserve.tabToday
            ReserveTests.WaitList(reserve)
            reserve.dtpReserveDateToday.fnSetStartDate = Today.AddDays(1)
            reserve.dtpReserveDateToday.fnSetEndDate = Today.AddDays(1)
            ReserveTests.WaitList(reserve)
            ' The test picks the booking whose row has MemberKey -1, the key this test expects a
            ' non-member booking to carry, and checks its MemberName is the saved display name.
            Dim row As DataRow = reserve.lvReserveToday.Items.Cast(Of ListViewItem)().Select(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow()).Single(Function(r) CInt(r("MemberKey")) = -1)
            Assert.Equal(strTag & " 손님", row("MemberName").ToString())
            reserve.TabControl1.SelectedTab = reserve.tabReserveList
            ReserveTests.WaitList(reserve)
            ' The list tab gets the same one-day range, then a keyword search by the display name
            ' must return one booking.
            reserve.dtpReserveDate2.fnSetStartDate = Today.AddDays(1)
            reserve.dtpReserveDate2.fnSetEndDate = Today.AddDays(1)
            reserve.txtReserveKeyword.Text = strTag & " 손님"
            Dialogs.Click(reserve.btnReserveSearch)
            ReserveTests.WaitList(reserve)
            Assert.Single(reserve.lvReserveMemberList.Items)
            main.Dispose()
        End Using
    End Sub

    ' Picks the list's item whose code is the value given (an hour or a minute of the booking form).
    Private Shared Sub SelectCode(lb As ListBox, intValue As Integer)
        ' Finds the index of the first item whose code (element 0 of the RcCode) converts to the
        ' value; for 10 in the hour list it selects the item coded 10. First throws if no item has
        ' that code.
        lb.SelectedIndex = Enumerable.Range(0, lb.Items.Count).First(Function(i) CInt(RiverControl.RcCode.fnCtype(lb.Items(i)).fnCode(0)) = intValue)
    End Sub

    ' The side panel's 출석 lists today's members who are in, once each (one checked in
    ' twice), and 다녀감 those who left (one let out from the panel's own menu); a member checked in
    ' yesterday is in neither.
    <Fact>
    Public Sub SidePanelListsTodaysMembersInAndLeftOnceEach()
        ' Three members: A checked in twice today, B once today, C once yesterday. The panel must
        ' list A and B once each as in, and after B is let out, list B under those who left.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strTag As String = "SP" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intA As Integer = fnAddMember(strTag & " 가", "")
            Dim intB As Integer = fnAddMember(strTag & " 나", "")
            Dim intC As Integer = fnAddMember(strTag & " 다", "")
            ' Each pair is a member key and the check-in time; A appears twice, and C's time is a
            ' day back, so C must be in neither panel list.
            For Each pair As Object() In {New Object() {intA, Now}, New Object() {intA, Now}, New Object() {intB, Now}, New Object() {intC, Now.AddDays(-1)}}
                ' CInt and CDate unpack the Object array that holds both the key and the time.
                Dim add As New frmMemberAttendAdd(CInt(pair(0)), 0, CDate(pair(1)))
                add.Show()
                Dialogs.Pump(300)
                Dialogs.Click(add.btnOk)
                add.Dispose()
            Next
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim panel As ucAttendMember = main.UcAttendMember1
            ' Collects the names of the member items in a flow panel that carry this run's tag,
            ' sorted so the asserts can compare with fixed arrays.
            Dim fnNames = Function(flow As FlowLayoutPanel) flow.Controls.OfType(Of ucMemberItem)().Select(Function(m) CType(m.Tag, RiverControl.RcCode).fnCodeRow()("MemberName").ToString()).Where(Function(n) n.StartsWith(strTag)).OrderBy(Function(n) n).ToList()
            ' UpdateListMember is called directly so the panel rebuilds its lists from the
            ' check-ins just written.
            panel.UpdateListMember()
            Dialogs.Pump(300)
            ' A must appear once though it has two check-ins, and C's check-in of yesterday keeps
            ' C out.
            Assert.Equal({strTag & " 가", strTag & " 나"}, fnNames(panel.FlowLayoutPanel1))
            Assert.Empty(fnNames(panel.FlowLayoutPanel2))

            ' B's item is found by its member key in the first list, the one the exit will move B
            ' out of.
            Dim itemB As ucMemberItem = panel.FlowLayoutPanel1.Controls.OfType(Of ucMemberItem)().Single(Function(m) CInt(CType(m.Tag, RiverControl.RcCode).fnCodeRow()("MemberKey")) = intB)
            ' Raises MouseEnter on B's name label by reflection before the menu item is clicked;
            ' the asserts below expect B, and only B, to move to the second list.
            GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(itemB.lblMemberName, {EventArgs.Empty})
            panel.mnuAttendDirect.PerformClick()
            Dialogs.Pump(300)
            ' After the exit A stays in the first list and B is listed in the second.
            Assert.Equal({strTag & " 가"}, fnNames(panel.FlowLayoutPanel1))
            Assert.Equal({strTag & " 나"}, fnNames(panel.FlowLayoutPanel2))
            main.Dispose()
        End Using
    End Sub
    ' The card check-in of a member holding two visit passes records the entry on the one
    ' that ends first (Checkin.vb), takes a visit off it and shows it; the second scan is the exit.
    <Fact>
    Public Sub CardCheckInWithTwoPassesTakesTheOneEndingFirst()
        ' The member holds two visit passes with 5 visits each: 10회권 ending in two months and 5회권
        ' in one. The card entry must use 5회권 and leave it at 4; the second scan is the exit.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            Dim intKey As Integer = fnAddMember("두회원권 " & strCard, strCard)
            ' Anonymous objects carry each pass's name and length in months; @RemainCount is 5 for
            ' both, so only the end date tells them apart.
            For Each pass In {New With {.Name = "10회권", .Months = 2}, New With {.Name = "5회권", .Months = 1}}
                DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PaymentKey", 0),
                                           New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductName", pass.Name), New SqlParameter("@ProductType", 2),
                                           New SqlParameter("@RemainCount", 5), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(pass.Months)))
            Next
            Dim auto As New frmAutoAttendCheck()
            auto.Show()
            Dialogs.Pump(500)
            ' First scan of the card: an entry, charged to the pass ending first.
            sbType(auto, strCard)
            Dialogs.Pump(1000)
            Assert.Equal("두회원권 " & strCard & "님께서 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & "하였습니다.", auto.txtCardNumber.Text)
            ' 5회권 ends one month ahead and 10회권 two, so the shown program is 5회권; 5 visits less 1
            ' gives the 잔여 4회 text checked next.
            Assert.Equal("5회권", auto.txtProgramName.Text)
            Assert.StartsWith("잔여 4회", auto.txtProgramInfo.Text)
            ' Exactly one row for the member must be listed after the entry.
            Dim attends As List(Of DataRow) = fnRows(auto.lvAttendList).Where(Function(r) CInt(r("MemberKey")) = intKey).ToList()
            Assert.Single(attends)
            ' The second scan records the exit.
            sbType(auto, strCard)
            Dialogs.Pump(1000)
            Assert.Equal("두회원권 " & strCard & "님께서 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "하였습니다.", auto.txtCardNumber.Text)
            auto.Close()
        End Using
    End Sub

    ' 출입 등록 offers the member's passes alone, not the goods they bought (both as the
    ' sale windows record them).
    <Fact>
    Public Sub CheckInWindowOffersPassesAndNoGoods()
        ' A member has bought a one-month pass and a drink; the check-in window's pass list must
        ' offer the pass alone.
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = fnAddMember("출입상품 회원", "")
            ' Tuples pair each product name with its @ProductType: 1 for the pass and 0 for the
            ' drink.
            For Each sold In {("1개월권", 1), ("아메리카노", 0)}
                DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey),
                                           New SqlParameter("@ProductName", sold.Item1), New SqlParameter("@ProductType", sold.Item2),
                                           New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Today.AddMonths(1)))
            Next
            Dim add As New frmMemberAttendAdd(intKey, 0, Now)
            add.Show()
            Dialogs.Pump(300)
            ' Reads the combo's items as text before disposing the window.
            Dim offered As String() = add.cboMemberPayment.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
            add.Dispose()
            ' The first item is the placeholder 회원권 선택, followed by the one pass with its end date
            ' written as yyyy-MM-dd; the drink must not appear.
            Assert.Equal({"회원권 선택", "[기간] 1개월권 (~" & Today.AddMonths(1).ToString("yyyy-MM-dd") & ")"}, offered)
        End Using
    End Sub
    ' A check-in by hand on a 10-visit pass takes a visit off the pass; 출입 내역 shows the
    ' member's group and age range and the pass's name and use; 쿠폰 사용 lists that use alone, not
    ' the exit without a pass.
    <Fact>
    Public Sub HandCheckInTakesAVisitOffThePassAndListsItsUse()
        ' A hand entry on a 10-visit pass takes one visit off it, then an exit without a pass
        ' follows; the attendance list shows group, age range, pass and use, and the coupon tab
        ' lists the entry only.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strTag As String = "CP" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 쿠폰", "")
            ' The group and age range are inserted with the tag in their names, and the scalar
            ' result of each insert is taken as its key.
            Dim intGroup As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_GROUP_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@GroupKey", 0), New SqlParameter("@GroupName", strTag & " 반")))
            Dim intAge As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_CFG_AGERANGE_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@AgeRangeKey", 0), New SqlParameter("@AgeRangeName", strTag & " 20대")))
            ' The TF flags sent beside the group and age range are set True with them, as the
            ' other tests do when they set these fields.
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_UPDATE_ALL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intKey),
                                       New SqlParameter("@MemberGroupKey", intGroup), New SqlParameter("@MemberGroupTF", True), New SqlParameter("@AgeRange", intAge), New SqlParameter("@AgeRangeTF", True))
            ' The pass key is kept, since the entry below is made on it through intSeedPayKey.
            Dim intPass As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductName", "10회권"),
                                       New SqlParameter("@ProductType", 2), New SqlParameter("@RemainCount", 10), New SqlParameter("@LimitMinuteTF", False),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@StartDate", Today), New SqlParameter("@LimitDate", Today.AddMonths(1))))
            ' In on the pass, out without one; the window opened next tells the visits left.
            Dim remains As New List(Of String)
            ' Seeds run entry on the pass, exit with no pass, then the pass again; the third
            ' window is opened only to read the visits left and is never saved.
            For Each intSeed As Integer In {intPass, 0, intPass}
                Dim add As New frmMemberAttendAdd(intKey, 0, Now) With {.intSeedPayKey = intSeed}
                add.Show()
                Dialogs.Pump(300)
                ' The type radio is checked for the two windows seeded with the pass and cleared
                ' for the exit seeded with 0.
                add.rdoAttendType.Checked = intSeed > 0
                Dialogs.Pump(100)
                remains.Add(add.txtRemainCount.Text)
                ' Only the first two windows click OK, since remains.Count is 1 and 2 there and 3
                ' on the third pass.
                If remains.Count < 3 Then Dialogs.Click(add.btnOk) : Assert.Equal(DialogResult.OK, add.DialogResult)
                add.Dispose()
            Next
            ' 10 visits before the entry, an empty text for the exit window without a pass, and 10
            ' − 1 = 9 after the entry.
            Assert.Equal({"/ 10회 남음", "", "/ 9회 남음"}, remains)

            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            ' The member search narrows the list to this run's member by the tag.
            attend.txtMemberSearch1.Text = strTag
            Dialogs.Click(attend.btnMemberSearch1)
            Dialogs.Pump(1500)
            ' Joins subitems 4, 6, 9, 11 and 12 with slashes; the expected strings show these hold
            ' the group, age range, type, pass name and use.
            Dim texts As List(Of String) = attend.lvAttendList.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("/", {4, 6, 9, 11, 12}.Select(Function(c) i.SubItems(c).Text))).ToList()
            Dim strMember As String = strTag & " 반/" & strTag & " 20대/"
            ' The entry's text carries the pass name and use, so it is longer than the exit's,
            ' whose last two fields are empty; ordering by length and reversing puts the entry
            ' first.
            Assert.Equal({strMember & VARS_ATTEND.VARS_ATTEND_IN_NAME & "/10회권/1회", strMember & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "//"}, texts.OrderBy(Function(t) t.Length).Reverse())
            attend.TabControl1.SelectedTab = attend.tabAttendCoupon
            attend.txtCouponSearch.Text = strTag
            Dialogs.Click(attend.btnCouponSearch)
            Dialogs.Pump(1500)
            ' Subitems 8 and 9 of the coupon list give the pass name and the visits taken; one row
            ' with 1 shows the exit took nothing.
            Assert.Equal({"10회권=1"}, attend.lvAttendCoupon.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(8).Text & "=" & i.SubItems(9).Text))
            ' The status text must total the single visit taken.
            Assert.Contains("총차감 1회", attend.stCoupon.Text)
            main.Dispose()
        End Using
    End Sub
    ' A counsel marked 완료 from 상담중 현황 leaves that list and the home's 상담중 목록;
    ' one still in progress stays on both.
    <Fact>
    Public Sub FinishedCounselLeavesTheInProgressLists()
        ' Two members each get an in-progress counsel; one is completed from 상담중 현황, and both that
        ' list and the home list must keep only the other.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strTag As String = "CD" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim keys As New List(Of Integer)
            ' Each counsel's contents equal its member's name, and the keys list keeps the order:
            ' keys(0) is completed, keys(1) stays open.
            For Each strName As String In {strTag & " 완료", strTag & " 진행"}
                keys.Add(fnAddMember(strName, ""))
                Dim add As New frmMemberCounselAdd(keys.Last(), 0)
                add.Show()
                Dialogs.Pump(300)
                add.txtCounselContents.Text = strName
                Dialogs.Click(add.btnOk)
                add.Dispose()
            Next
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabCounseling
            Dialogs.Pump(1500)
            ' Selects the first member's row so the complete button acts on it; Single fails if
            ' the member has no row or more than one.
            counsel.lvCounselCounseling.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("MemberKey")) = keys(0)).Selected = True
            Dialogs.Pump(300)
            Dialogs.Click(counsel.btnCounselingModifyComplete)
            Dialogs.Pump(1500)
            ' Where keeps only this test's two keys, so rows from other tests don't affect the
            ' comparison.
            Assert.Equal({keys(1)}, fnRows(counsel.lvCounselCounseling).Select(Function(r) CInt(r("MemberKey"))).Where(Function(k) keys.Contains(k)))
            ' The home page is opened after the completion, and its refresh must leave only the
            ' member still in progress.
            Dim home As ucHome = fnOpenMenu(Of ucHome)(main, main.btnHome)
            Dialogs.Click(home.btnRefresh)
            Dialogs.Pump(1500)
            Assert.Equal({keys(1)}, fnRows(home.lvCounsel).Select(Function(r) CInt(r("MemberKey"))).Where(Function(k) keys.Contains(k)))
            main.Dispose()
        End Using
    End Sub

    ' 출석부's 만기 회원 lists the member marked ended, and 등록 회원 the other.
    <Fact>
    Public Sub AttendanceRegisterNarrowsToEndedOrRegisteredMembers()
        ' One member is marked ended and one left registered, both checked in; each status filter
        ' of the attendance register must list just the matching member.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strTag As String = "AB" & Guid.NewGuid().ToString("N").Substring(0, 6)
            For Each strName As String In {strTag & " 만기", strTag & " 등록"}
                Dim intKey As Integer = fnAddMember(strName, "")
                ' Only the member whose name ends in 만기 gets the end fields, each sent with its TF
                ' flag set True.
                If strName.EndsWith("만기") Then DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_UPDATE_ALL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intKey),
                                                                     New SqlParameter("@End", True), New SqlParameter("@EndTF", True), New SqlParameter("@EndDate", Today), New SqlParameter("@EndDateTF", True))
                ' Both members get a check-in with @AttendType 0 at Now, written straight through
                ' the procedure.
                DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_ATTEND_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@AttendKey", 0),
                                           New SqlParameter("@MemberKey", intKey), New SqlParameter("@AttendType", 0), New SqlParameter("@AttendDate", Now))
            Next
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendBoard
            ' The tag in the search box keeps the register to this run's two members.
            attend.txtMemberSearchBoard.Text = strTag
            Dim listed As New List(Of String)
            For Each strStatus As String In {"만기 회원", "등록 회원"}
                ReserveTests.SelectText(attend.cboMemberStatusBoard, strStatus)
                Dialogs.Click(attend.btnMemberSearchBoard)
                Dialogs.Pump(1500)
                ' Joins the names in subitem 1 with commas, dropping blank ones, so each status
                ' yields one string to compare.
                listed.Add(String.Join(",", attend.lvAttendBoard.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).Where(Function(t) t <> "")))
            Next
            ' Each status must list exactly one name, 만기 for the first filter and 등록 for the
            ' second, with no comma.
            Assert.Equal({strTag & " 만기", strTag & " 등록"}, listed)
            main.Dispose()
        End Using
    End Sub
    ' The card window's member box shows the member's group and point balance.
    <Fact>
    Public Sub CardWindowShowsTheMembersGroupAndPoints()
        ' After a card scan the check-in window's member box must show the member's group name and
        ' point balance.
        Session.SignIn()
        Using New Dialogs()
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            Dim intKey As Integer = fnAddMember("포인트회원 " & strCard, strCard)
            Dim intGroup As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_GROUP_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@GroupKey", 0), New SqlParameter("@GroupName", strCard & " VIP")))
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_UPDATE_ALL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intKey),
                                       New SqlParameter("@MemberGroupKey", intGroup), New SqlParameter("@MemberGroupTF", True))
            ' One point row of 15000 is the whole balance, so the window must show it formatted as
            ' 15,000.
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_POINT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PointKey", 0),
                                       New SqlParameter("@MemberKey", intKey), New SqlParameter("@MemberPoint", 15000))
            ' A one-month pass is added as well, the pass the other card tests give before a scan.
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey),
                                       New SqlParameter("@ProductName", "1개월권"), New SqlParameter("@ProductType", 1),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))
            Dim auto As New frmAutoAttendCheck()
            auto.Show()
            Dialogs.Pump(500)
            sbType(auto, strCard)
            Dialogs.Pump(1000)
            ' The two boxes are compared together as an array, group first and points second.
            Assert.Equal({strCard & " VIP", "15,000"}, {auto.txtMemberGroup.Text, auto.txtMemberPoint.Text})
            auto.Close()
        End Using
    End Sub
    ' 쿠폰 사용 lists a card entry on a visit pass, with the member's group and age range,
    ' and not its exit, which carries the pass but takes nothing off it.
    <Fact>
    Public Sub CouponUseListsTheEntryAndNotItsExit()
        ' Two card scans on a 10-visit pass, entry then exit; the coupon tab must list the entry
        ' once with the group, age range and one visit taken.
        Session.SignIn()
        Using New Dialogs()
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            ' The tag repeats the card number so that names, group and age range are all unique to
            ' this run.
            Dim strTag As String = "CU" & strCard
            Dim intKey As Integer = fnAddMember(strTag & " 쿠폰", strCard)
            Dim intGroup As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_GROUP_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@GroupKey", 0), New SqlParameter("@GroupName", strTag & " 반")))
            Dim intAge As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_CFG_AGERANGE_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@AgeRangeKey", 0), New SqlParameter("@AgeRangeName", strTag & " 20대")))
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_UPDATE_ALL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intKey),
                                       New SqlParameter("@MemberGroupKey", intGroup), New SqlParameter("@MemberGroupTF", True), New SqlParameter("@AgeRange", intAge), New SqlParameter("@AgeRangeTF", True))
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PaymentKey", 0),
                                       New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductName", "10회권"), New SqlParameter("@ProductType", 2),
                                       New SqlParameter("@RemainCount", 10), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))
            Dim auto As New frmAutoAttendCheck()
            auto.Show()
            Dialogs.Pump(500)
            ' The first scan makes the entry on the pass and the second, checked just after, the
            ' exit.
            sbType(auto, strCard)
            Dialogs.Pump(1000)
            sbType(auto, strCard)
            Dialogs.Pump(1000)
            Assert.Equal(strTag & " 쿠폰님께서 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "하였습니다.", auto.txtCardNumber.Text)
            auto.Close()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendCoupon
            attend.txtCouponSearch.Text = strTag
            Dialogs.Click(attend.btnCouponSearch)
            Dialogs.Pump(1500)
            ' Subitems 4, 6 and 8 give group, age range and pass name, and 9 the visits taken; a
            ' single expected string means the exit has no row here.
            Assert.Equal({strTag & " 반/" & strTag & " 20대/10회권=1"}, attend.lvAttendCoupon.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("/", {4, 6, 8}.Select(Function(c) i.SubItems(c).Text)) & "=" & i.SubItems(9).Text))
            main.Dispose()
        End Using
    End Sub
    ' 그룹 chosen on 출입 내역 lists only the check-ins of the members in that group.
    <Fact>
    Public Sub GroupChosenNarrowsTheAttendList()
        ' Two members are checked in and only one is put in a new group; choosing that group in
        ' the attendance list must leave only that member's check-in.
        Session.SignIn()
        Using New Dialogs()
            Dim strTag As String = "AG" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intGroup As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_GROUP_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@GroupKey", 0), New SqlParameter("@GroupName", strTag & " VIP")))
            For Each strName As String In {strTag & " 가", strTag & " 나"}
                Dim intKey As Integer = fnAddMember(strName, "")
                ' Only the member named 가 joins the group; both members still get a check-in.
                If strName.EndsWith("가") Then DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_UPDATE_ALL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intKey),
                                                                    New SqlParameter("@MemberGroupKey", intGroup), New SqlParameter("@MemberGroupTF", True))
                DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_ATTEND_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@AttendKey", 0),
                                           New SqlParameter("@MemberKey", intKey), New SqlParameter("@AttendType", 0), New SqlParameter("@AttendDate", Now))
            Next
            ' Called after the group is inserted and before the main window opens; the SelectText
            ' below needs the new group among cboMemberGroup's items.
            VARS_COMBO.fnInitDataSet()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            attend.txtMemberSearch1.Text = strTag
            ' The group filter is set along with the tag search, so only members who are in both
            ' remain.
            ReserveTests.SelectText(attend.cboMemberGroup, strTag & " VIP")
            Dialogs.Click(attend.btnMemberSearch1)
            Dialogs.Pump(1500)
            Assert.Equal({strTag & " 가"}, fnRows(attend.lvAttendList).Select(Function(r) r("MemberName").ToString()))
            main.Dispose()
        End Using
    End Sub

    ' A second hand check-in of the same member, time and type is refused; one row stays.
    <Fact>
    Public Sub DuplicateHandCheckInIsRefused()
        ' The same member is checked in twice by hand at the same fixed time and type; the second
        ' save must be refused and only one row kept.
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strTag As String = "DU" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 중복", "")
            For i As Integer = 1 To 2
                ' This constructor takes only the member key, as in the later tests that set the
                ' time by hand.
                Dim add As New frmMemberAttendAdd(intKey)
                add.Show()
                Dialogs.Pump(300)
                ' rsTimeDiv is cleared and a time set in dtpAttendTime, so both saves use 07:24
                ' today rather than the moment of the click.
                add.rsTimeDiv.Checked = False
                add.dtpAttendTime.Value = Today.AddHours(7).AddMinutes(24)
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(200)
                add.Dispose()
            Next
            ' The duplicate warning is expected among the messages of the two attempts; this test
            ' does not check which attempt showed it.
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("선택한 회원에게 동일 시간, 유형의 출입 기록이 존재합니다."))
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            attend.txtMemberSearch1.Text = strTag
            Dialogs.Click(attend.btnMemberSearch1)
            Dialogs.Pump(1500)
            ' The tag search keeps the list to this member, so a count of 1 shows the second save
            ' wrote nothing.
            Assert.Equal(1, attend.lvAttendList.Items.Count)
            main.Dispose()
        End Using
    End Sub

    ' After a 10회권 refunded with 회원권 종료, the card window tells 만기회원 and shows the
    ' pass (0 visits left, its own end date), not the refund row.
    <Fact>
    Public Sub CardWindowShowsThePassNotItsRefund()
        ' A 10-visit pass is refunded through the refund window; a card scan must then call the
        ' member 만기회원 and show the pass itself with 0 visits left and its end date.
        Session.SignIn()
        Using New Dialogs()
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            Dim intKey As Integer = fnAddMember("환불카드 " & strCard, strCard)
            ' The pass is inserted with payment fields as well as its count, and its key is kept
            ' for the refund window.
            Dim intPass As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductName", "10회권"),
                                       New SqlParameter("@ProductType", 2), New SqlParameter("@PayCount", 1), New SqlParameter("@PayPrice", 100000), New SqlParameter("@PayMethod", "현금"),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@PayDate", Now), New SqlParameter("@StartDate", Today),
                                       New SqlParameter("@LimitDate", Today.AddMonths(1)), New SqlParameter("@RemainCount", 10)))
            ' The refund window is opened on the member and this pass; its OK is the refund step.
            Dim refund As New frmMemberRefundAdd(intKey, intPass)
            refund.Show()
            Dialogs.Pump(300)
            Dialogs.Click(refund.btnOk)
            Dialogs.Pump(300)
            refund.Dispose()
            Dim auto As New frmAutoAttendCheck()
            auto.Show()
            Dialogs.Pump(500)
            sbType(auto, strCard)
            Dialogs.Pump(1000)
            ' No usable pass is left, so the scan must report the member as 만기회원.
            Assert.Equal("환불카드 " & strCard & "님은 만기회원입니다.", auto.txtCardNumber.Text)
            ' The pass's own end date, Today plus a month, appears after 0 visits, not figures
            ' from the refund row.
            Assert.Equal("잔여 0회 (~ " & Today.AddMonths(1).ToString("yyyy-MM-dd") & ")", auto.txtProgramInfo.Text)
            auto.Close()
        End Using
    End Sub

    ' 출입 수정 of an entry that took two visits off a 10회권, its memo alone changed, keeps
    ' the entry on the pass with its use, and the pass its visits left.
    <Fact>
    Public Sub EditedCheckInKeepsItsPass()
        ' An entry that took 2 visits off a 10-visit pass is edited with only its memo changed;
        ' the entry must keep its pass and use, and the pass must keep 8 visits left.
        Session.SignIn()
        Using ans As New ReserveTests.Answers()
            Dim strTag As String = "EP" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 수정", "")
            Dim intPass As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductName", "10회권"),
                                       New SqlParameter("@ProductType", 2), New SqlParameter("@RemainCount", 10), New SqlParameter("@LimitMinuteTF", False),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@StartDate", Today), New SqlParameter("@LimitDate", Today.AddMonths(1))))
            ' intSeedPayKey opens the window with this pass chosen for the entry.
            Dim add As New frmMemberAttendAdd(intKey, 0, Now) With {.intSeedPayKey = intPass}
            add.Show()
            Dialogs.Pump(300)
            ' nudMinusCount sets how many visits this entry takes: 2 here, which gives 10 − 2 = 8.
            add.nudMinusCount.Value = 2
            Dialogs.Click(add.btnOk)
            add.Dispose()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            attend.txtMemberSearch1.Text = strTag
            Dialogs.Click(attend.btnMemberSearch1)
            Dialogs.Pump(1500)
            ' The search keeps the list to this member's one entry, so item 0 is that entry.
            attend.lvAttendList.Items(0).Selected = True
            ' Handler for the edit window opened by the modify button: it changes only the memo
            ' and clicks OK.
            ans.Fill(GetType(frmMemberAttendAdd)) = Sub(f)
                                                        CType(f, frmMemberAttendAdd).txtAttendResult.Text = "메모만 수정"
                                                        Dialogs.Click(CType(f, frmMemberAttendAdd).btnOk)
                                                    End Sub
            Dialogs.Click(attend.btnAttendModify)
            Dialogs.Pump(1500)
            Assert.Contains(ans.Seen, Function(s) s.Contains("출입 수정이 완료되었습니다."))
            ' After the edit the entry still shows the pass name and 2회 taken, read from subitems
            ' 11 and 12.
            Assert.Equal({"10회권/2회"}, attend.lvAttendList.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(11).Text & "/" & i.SubItems(12).Text))
            ' A new check-in window on the same pass is opened only to read the visits left, and
            ' is disposed without saving.
            Dim again As New frmMemberAttendAdd(intKey, 0, Now) With {.intSeedPayKey = intPass}
            again.Show()
            Dialogs.Pump(300)
            again.rdoAttendType.Checked = True
            Dialogs.Pump(100)
            ' 8 visits left shows the edit neither gave back nor took off visits.
            Assert.Equal("/ 8회 남음", again.txtRemainCount.Text)
            again.Dispose()
            main.Dispose()
        End Using
    End Sub
    ' 일별 출입: a member only checked in shows the entry's time and no exit time.
    <Fact>
    Public Sub DayListShowsNoExitForAMemberOnlyCheckedIn()
        ' A member checked in but never out must show an entry time and an empty exit time in the
        ' day list.
        Session.SignIn()
        Using New Dialogs()
            Dim strName As String = "DL" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim add As New frmMemberAttendAdd(fnAddMember(strName, ""), 0, Now)
            add.Show()
            Dialogs.Pump(300)
            Dialogs.Click(add.btnOk)
            add.Dispose()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabDailyAttend
            ' 전체 회원 is chosen so no member status filter hides the new member.
            ReserveTests.SelectText(attend.cboMemberStatusDay, "전체 회원")
            attend.txtMemberSearchDay.Text = strName
            Dialogs.Click(attend.btnMemberSearchDay)
            Dialogs.Pump(1500)
            ' Single fails unless the name search returns exactly this member.
            Dim item As ListViewItem = attend.lvAttendDay.Items.Cast(Of ListViewItem)().Single()
            ' Subitem 8 holds the entry time and must not be empty; the next assert expects
            ' subitem 9, the exit time, to be empty.
            Assert.NotEqual("", item.SubItems(8).Text)
            Assert.Equal({strName, ""}, {item.SubItems(1).Text, item.SubItems(9).Text})
            main.Dispose()
        End Using
    End Sub

    ' 월별 현황: a member counselled this month shows the counsel, one never counselled 미상담.
    <Fact>
    Public Sub MonthlyListShowsTheMonthsCounselOrNone()
        ' Two new members, one counselled this month; the monthly list must show the counsel for
        ' one and 미상담 for the other, and neither under the ended-member filter.
        Session.SignIn()
        Using New Dialogs()
            Dim strTag As String = "CM" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 상담", "")
            ' The second member gets no counsel and is added only to appear as 미상담.
            fnAddMember(strTag & " 없음", "")
            Dim add As New frmMemberCounselAdd(intKey, 0)
            add.Show()
            Dialogs.Pump(300)
            add.txtCounselContents.Text = strTag & " 내용"
            Dialogs.Click(add.btnOk)
            add.Dispose()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabMonthly
            counsel.txtMonthlyMemberSearch.Text = strTag
            Dialogs.Click(counsel.btnMonthlyMemberSearch)
            Dialogs.Pump(1500)
            ' Each item becomes name/counsel or name/미상담 from subitems 1, 8 and 12. Ordinal order
            ' compares the characters after the common tag: 상 (U+C0C1) sorts before 없 (U+C5C6), so
            ' the counselled member comes first.
            Assert.Equal({strTag & " 상담/" & strTag & " 내용", strTag & " 없음/미상담"}, counsel.lvCounselMonthly.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text & "/" & If(i.SubItems(8).Text = "미상담", "미상담", i.SubItems(12).Text)).OrderBy(Function(s) s, StringComparer.Ordinal))
            ' 만기 회원 alone: neither new member.
            counsel.cboMonthlyMemberStatus.SelectedIndex = 3
            ' Neither new member is ended, so the search must return no items.
            Dialogs.Click(counsel.btnMonthlyMemberSearch)
            Dialogs.Pump(1500)
            Assert.Empty(counsel.lvCounselMonthly.Items)
            main.Dispose()
        End Using
    End Sub

    ' 일별 출입: one row a member, the day's entry and exit on it; a member who didn't come counts
    ' as 결석, and 출입 회원만 leaves them out.
    <Fact>
    Public Sub DayListShowsEachMemberOnceWithEntryAndExit()
        ' One member is checked in at 09:00 and out at 11:30, another never; the day list must
        ' show one row each, count one absence, and hide the absent member when the attending-only
        ' box is ticked.
        Session.SignIn()
        Using New Dialogs()
            Dim strTag As String = "DM" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 출석", "")
            fnAddMember(strTag & " 결석", "")
            ' 09:00 is the entry and 11:30 the exit, two and a half hours apart.
            For Each dtm As DateTime In {Today.AddHours(9), Today.AddHours(11).AddMinutes(30)}
                Dim add As New frmMemberAttendAdd(intKey)
                add.Show()
                Dialogs.Pump(300)
                ' The entry radio is checked only for the 09:00 time, so the 11:30 check-in is
                ' saved as the exit.
                add.rdoAttendType.Checked = (dtm.Hour = 9)
                ' rsTimeDiv is cleared so each save uses the time set in dtpAttendTime.
                add.rsTimeDiv.Checked = False
                add.dtpAttendTime.Value = dtm
                Dialogs.Click(add.btnOk)
                add.Dispose()
            Next
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabDailyAttend
            ReserveTests.SelectText(attend.cboMemberStatusDay, "전체 회원")
            attend.txtMemberSearchDay.Text = strTag
            Dialogs.Click(attend.btnMemberSearchDay)
            Dialogs.Pump(1500)
            ' Subitems 1, 8, 9 and 10 give name, entry, exit and stay; 09:00 to 11:30 is 2 × 60 +
            ' 30 = 150 minutes. The absent member's three time fields are empty.
            Assert.Equal({strTag & " 결석///", strTag & " 출석/09:00/11:30/150분"}, attend.lvAttendDay.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("/", {1, 8, 9, 10}.Select(Function(c) i.SubItems(c).Text))).OrderBy(Function(t) t))
            ' The status text must count the one absent member.
            Assert.Contains("결석 1명", attend.stAttendDay.Text)
            ' Ticking the box is expected to reload the list by itself, since no search button is
            ' clicked before the assert.
            attend.chkAttendViewTF.Checked = True
            Dialogs.Pump(1500)
            Assert.Equal({strTag & " 출석"}, attend.lvAttendDay.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
            main.Dispose()
        End Using
    End Sub
    ' The side panel goes by each member's latest check-in by its time: an exit by hand at an earlier
    ' 임의 시간, written after the entry of now, leaves the member 출석, not 다녀감.
    <Fact>
    Public Sub SidePanelGoesByTheLatestCheckInTime()
        ' The entry is saved at the current time and then an exit is saved with an earlier time;
        ' the panel must go by time, not by the order saved, and keep the member as in.
        Session.SignIn()
        Using New Dialogs()
            Dim strTag As String = "ST" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 가", "")
            For Each blnEntry As Boolean In {True, False}
                Dim add As New frmMemberAttendAdd(intKey)
                add.Show()
                Dialogs.Pump(300)
                ' The first pass saves an entry at the current time (rsTimeDiv checked); the
                ' second an exit with rsTimeDiv cleared.
                add.rdoAttendType.Checked = blnEntry
                add.rsTimeDiv.Checked = blnEntry
                ' The exit time is one minute past midnight today, earlier than the entry unless
                ' the test runs at the very start of the day.
                If Not blnEntry Then add.dtpAttendTime.Value = Today.AddMinutes(1)
                Dialogs.Click(add.btnOk)
                add.Dispose()
            Next
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim panel As ucAttendMember = main.UcAttendMember1
            panel.UpdateListMember()
            Dialogs.Pump(300)
            Dim fnNames = Function(flow As FlowLayoutPanel) flow.Controls.OfType(Of ucMemberItem)().Select(Function(m) CType(m.Tag, RiverControl.RcCode).fnCodeRow()("MemberName").ToString()).Where(Function(n) n.StartsWith(strTag)).ToList()
            ' The entry is the later check-in by time, so the member stays in the first list and
            ' the second stays empty.
            Assert.Equal({strTag & " 가"}, fnNames(panel.FlowLayoutPanel1))
            Assert.Empty(fnNames(panel.FlowLayoutPanel2))
            main.Dispose()
        End Using
    End Sub

    ' A non-member's counsel reads the non-member display name in the counsel list, the program's
    ' default before 비회원 표시명 변경 has been saved, not "(모름)".
    <Fact>
    Public Sub NonMemberCounselShowsTheDisplayNameBeforeAnySave()
        ' With no display name saved in this test, a non-member counsel must show the program's
        ' default non-member name in the counsel table.
        Session.SignIn()
        Using ans As New ReserveTests.Answers()
            Dim strTag As String = "ND" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim main As New frmMainMdi5() With {.Width = 1600, .Height = 1000}
            main.Show()
            Dialogs.Pump(1500)
            ' Same handler as in the display-name test: fill unique contents, click OK, and cancel
            ' the form if it stayed open.
            ans.Fill(GetType(frmMemberCounselAdd)) = Sub(f)
                                                            CType(f, frmMemberCounselAdd).txtCounselContents.Text = strTag & " 방문 문의"
                                                            Dialogs.Click(CType(f, frmMemberCounselAdd).btnOk)
                                                            If f.Visible Then f.DialogResult = DialogResult.Cancel
                                                        End Sub
            main.mnuNonCounselAdd.PerformClick()
            Dialogs.Pump(500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            Dim item As ListViewItem = counsel.lvCounselMember.Items.Cast(Of ListViewItem)().Single(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow()("CounselContents").ToString() = strTag & " 방문 문의")
            ' Subitem 1 must equal the name constant VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER.
            Assert.Equal(VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER, item.SubItems(1).Text)
            main.Dispose()
        End Using
    End Sub
    ' 답변하기 (답변시 완료 일시 및 상태는 자동으로 변경됩니다): a counsel answered is 처리완료 and
    ' leaves 상담중 현황.
    <Fact>
    Public Sub RepliedCounselIsFinished()
        ' Answering an in-progress counsel must take it off 상담중 현황 and mark it 처리완료 in the table.
        Session.SignIn()
        Using New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("RP" & Guid.NewGuid().ToString("N").Substring(0, 6), "")
            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            add.txtCounselContents.Text = "답변 완료 상담"
            Dialogs.Click(add.btnOk)
            add.Dispose()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabCounseling
            Dialogs.Pump(1500)
            ' The counsel key is taken from the member's row in the in-progress list, which also
            ' shows the counsel started there.
            Dim row As DataRow = fnRows(counsel.lvCounselCounseling).Single(Function(r) CInt(r("MemberKey")) = intMemberKey)
            Dim reply As New frmMemberCounselReply(intMemberKey, CInt(row("CounselKey")))
            reply.Show()
            Dialogs.Pump(500)
            reply.txtCounselSolution.Text = "답변입니다."
            Dialogs.Click(reply.btnOk)
            reply.Dispose()
            ' The refresh reloads the in-progress list; the member's row must then be gone.
            Dialogs.Click(counsel.btnCounselingRefresh)
            Dialogs.Pump(1500)
            Assert.DoesNotContain(fnRows(counsel.lvCounselCounseling), Function(r) CInt(r("MemberKey")) = intMemberKey)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            ' The table tab must show the same counsel with status 처리완료.
            Assert.Equal("처리완료", fnRows(counsel.lvCounselMember).Single(Function(r) CInt(r("MemberKey")) = intMemberKey)("CounselStatus").ToString())
            main.Dispose()
        End Using
    End Sub
    ' 회원 정보's 출입 tab counts the check-ins it lists, not the rows the 포인트 tab loaded.
    <Fact>
    Public Sub MemberAttendTabCountsItsCheckIns()
        ' Two check-ins and three point rows for one member; the member info's attendance tab must
        ' list and count 2, not the 3 rows the point tab loaded.
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = fnAddMember("MA" & Guid.NewGuid().ToString("N").Substring(0, 6), "")
            For Each intHour As Integer In {9, 10}
                Dim add As New frmMemberAttendAdd(intKey)
                add.Show()
                Dialogs.Pump(300)
                add.rsTimeDiv.Checked = False
                ' With rsTimeDiv cleared, the check-ins are saved at 09:00 and 10:00 today, so
                ' they are distinct and neither is refused as a duplicate.
                add.dtpAttendTime.Value = Today.AddHours(intHour)
                Dialogs.Click(add.btnOk)
                add.Dispose()
            Next
            For i As Integer = 1 To 3
                DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_POINT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PointKey", 0),
                                           New SqlParameter("@MemberKey", intKey), New SqlParameter("@MemberPoint", 500))
            Next
            ' MemberTests.fnShowMemberInfo opens the member info for this key and returns its
            ' page.
            Dim info As ucMemberInfo = MemberTests.fnShowMemberInfo(intKey)
            Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
            ' The point tab is selected before the attendance tab, so a count left over from the
            ' point load would show 3 and fail the asserts.
            For Each tab As TabPage In {detail.tabMemberPoint, detail.tabMemberAttend}
                detail.TabControl1.SelectedTab = tab
                Dialogs.Pump(500)
            Next
            Assert.Equal(3, detail.lvMemberInfoPoint.Items.Count)
            Assert.Equal(2, detail.lvMemberInfoAttend.Items.Count)
            ' The status text must begin with 2건, the two check-ins listed.
            Assert.StartsWith("2건", detail.stMemberInfoAttend.Text)
            ' The page's parent form is disposed to close the member info window.
            info.ParentForm.Dispose()
        End Using
    End Sub
    ' 완료 writes a counsel's 완료 일시: the time it was set 처리완료, not the time it was taken.
    <Fact>
    Public Sub CompletedCounselShowsItsCompletionTime()
        ' Completing a counsel from the table must set its completion time at the moment of
        ' completion.
        Session.SignIn()
        Using New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("CT" & Guid.NewGuid().ToString("N").Substring(0, 6), "")
            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            add.txtCounselContents.Text = "완료 일시 상담"
            Dialogs.Click(add.btnOk)
            add.Dispose()
            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            counsel.lvCounselMember.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("MemberKey")) = intMemberKey).Selected = True
            Dialogs.Pump(300)
            ' The reference time is one second before the click, a margin between this reading and
            ' the stored time.
            Dim dtmBefore As Date = Now.AddSeconds(-1)
            Dialogs.Click(counsel.btnCounselModifyComplete)
            Dialogs.Pump(1500)
            ' CompDate must be no earlier than the reference time; this assumes the stored value
            ' converts with CDate.
            Assert.True(CDate(fnRows(counsel.lvCounselMember).Single(Function(r) CInt(r("MemberKey")) = intMemberKey)("CompDate")) >= dtmBefore)
            main.Dispose()
        End Using
    End Sub
    ' A coupon use (neither entry nor exit) keeps its pass and use under 이용권 and 사용
    ' in 출입 내역; and 출석 체크 cancelled in its window reports nothing done.
    <Fact>
    Public Sub CouponUseKeepsItsColumnsAndCancelledCheckInReportsNothing()
        ' A use on a 10-visit pass, neither entry nor exit, must keep its pass and use in the
        ' attendance list; then the day list's check, cancelled, must report nothing done.
        Session.SignIn()
        ' The Dialogs here is built with DialogResult.Cancel; the final part of the test relies on
        ' the check being cancelled so no 완료 message appears.
        Using dialogs As New Dialogs(DialogResult.Cancel)
            Dim strTag As String = "CK" & Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim intKey As Integer = fnAddMember(strTag & " 쿠폰", "")
            Dim intPay As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PaymentKey", 0),
                                       New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductName", "10회권"), New SqlParameter("@ProductType", 2),
                                       New SqlParameter("@RemainCount", 10), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1))))
            ' The coupon-use window is opened on the member and the pass key just inserted.
            Dim use As New frmMemberCouponUseAdd(intKey, intPay)
            use.Show()
            Dialogs.Pump(500)
            Dialogs.Click(use.btnOk)
            use.Dispose()

            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            attend.txtMemberSearch1.Text = strTag
            Dialogs.Click(attend.btnMemberSearch1)
            Dialogs.Pump(1500)
            ' Subitems 11 and 12 must still show the pass name and 1회 for the use, as they do for
            ' an entry.
            Assert.Equal({"10회권/1회"}, attend.lvAttendList.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(11).Text & "/" & i.SubItems(12).Text))

            attend.TabControl1.SelectedTab = attend.tabDailyAttend
            attend.txtMemberSearchDay.Text = strTag
            Dialogs.Click(attend.btnMemberSearchDay)
            Dialogs.Pump(1500)
            ' Ticks the first item on the day list, the member found by the tag search, so the
            ' check button has a member to act on.
            attend.lvAttendDay.Items(0).Checked = True
            ' Earlier messages are cleared, so the assert below looks only at what the check
            ' produced.
            dialogs.Seen.Clear()
            Dialogs.Click(attend.btnAttendCheck)
            Dialogs.Pump(500)
            ' No message containing 완료 may appear after the cancelled check.
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("완료"))
            main.Dispose()
        End Using
    End Sub
End Class
