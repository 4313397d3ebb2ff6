' Counselling and attendance (issue 16): a counsel with a reply found in the counsel list; members
' checked in by hand and through the automatic check-in window, seen in the attendance list.
Imports System.Data.SqlClient

<Collection("Program")>
Public Class CounselAttendTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>A member added as the member forms add one (CS_MEMBER_INSERT with member key 0).</summary>
    Private Shared Function fnAddMember(strName As String, strCardNumber As String) As Integer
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

    Private Shared Function fnOpenMenu(Of T As UserControl)(main As frmMainMdi5, menu As ucMenuItem) As T
        Dialogs.Click(menu.lblMenuItem)
        Dialogs.Pump(2500)
        Return main.pnlMainContainer.Controls.OfType(Of T)().Single()
    End Function

    Private Shared Function fnRows(lv As ListView) As IEnumerable(Of DataRow)
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow())
    End Function

    <Fact>
    Public Sub CounselWithReplyIsFoundInCounselList()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("상담고객 한지민", "")
            Dim strContents As String = "두피 관리 상담 " & Guid.NewGuid().ToString("N").Substring(0, 6)

            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            add.txtCounselContents.Text = strContents
            Dialogs.Click(add.btnOk)
            Assert.Equal(DialogResult.OK, add.DialogResult)
            add.Dispose()

            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim counsel As ucCounselList = fnOpenMenu(Of ucCounselList)(main, main.btnCounsel)
            counsel.TabControl1.SelectedTab = counsel.tabTable
            Dialogs.Pump(1500)
            Dim item As ListViewItem = counsel.lvCounselMember.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strContents))
            Assert.Contains(item.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "상담고객 한지민")
            Dim intCounselKey As Integer = CInt(CType(item.Tag, RiverControl.RcCode).fnCodeRow()("CounselKey"))

            Dim reply As New frmMemberCounselReply(intMemberKey, intCounselKey)
            reply.Show()
            Dialogs.Pump(500)
            Assert.Equal(strContents, reply.txtCounselContents.Text)
            reply.txtCounselSolution.Text = "주 1회 두피 스케일링을 권합니다."
            Dialogs.Click(reply.btnOk)
            Assert.Equal(DialogResult.OK, reply.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상담 답변이 완료되었습니다"))
            reply.Dispose()

            Dialogs.Click(counsel.btnCounselRefresh)
            Dialogs.Pump(1500)
            Dim row As DataRow = fnRows(counsel.lvCounselMember).Single(Function(r) CInt(r("CounselKey")) = intCounselKey)
            Assert.Equal("주 1회 두피 스케일링을 권합니다.", row("CounselSolution").ToString())
            main.Dispose()
        End Using
    End Sub

    ''' <summary>Types a number into the automatic check-in window as a keyboard reader does, then Enter.</summary>
    Private Shared Sub sbType(frm As Form, strText As String)
        Dim onKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In strText & vbCr
            onKeyPress.Invoke(frm, {New KeyPressEventArgs(c)})
        Next
        Dialogs.Pump(500)
    End Sub

    <Fact>
    Public Sub MembersCheckedInByHandAndByNumberAreInTodaysList()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim strCard As String = New Random().Next(100000, 999999).ToString()
            Dim intKeyA As Integer = fnAddMember("출석회원 가람", "")
            Dim intKeyB As Integer = fnAddMember("출석회원 나래", "")
            Dim intKeyC As Integer = fnAddMember("출석회원 다솜", strCard)
            ' The card check-in lets in a member with a valid pass (a month's pass, as the pass window records it).
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKeyC),
                                       New SqlParameter("@ProductName", "1개월권"), New SqlParameter("@ProductType", 1),
                                       New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))

            For Each intKey As Integer In {intKeyA, intKeyB}
                Dim add As New frmMemberAttendAdd(intKey, 0, Now)
                add.Show()
                Dialogs.Pump(300)
                Dialogs.Click(add.btnOk)
                Assert.Equal(DialogResult.OK, add.DialogResult)
                add.Dispose()
            Next

            Dim main As New frmMainMdi5()
            main.Show()
            Dialogs.Pump(1500)
            Dim auto As New frmAutoAttendCheck() With {.Owner = main}
            auto.Show()
            Dialogs.Pump(500)
            sbType(auto, strCard)
            Assert.Equal("출석회원 다솜님께서 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & "하였습니다.", auto.txtCardNumber.Text)
            Assert.Equal("출석회원 다솜", auto.txtMemberName.Text)
            auto.Close()

            Dim attend As ucAttendList = fnOpenMenu(Of ucAttendList)(main, main.btnAttend)
            attend.TabControl1.SelectedTab = attend.tabAttendList
            Dialogs.Click(attend.btnAttendListRefresh)
            Dialogs.Pump(1500)
            Dim names As List(Of String) = fnRows(attend.lvAttendList).Where(Function(r) CDate(r("AttendDate")).Date = Today).Select(Function(r) r("MemberName").ToString()).ToList()
            Assert.Equal({"출석회원 가람", "출석회원 나래", "출석회원 다솜"}, names.Where(Function(n) n.StartsWith("출석회원")).OrderBy(Function(n) n))
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CheckInWindowTellsANumberThatMatchesNoMember()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim auto As New frmAutoAttendCheck()
            auto.Show()
            Dialogs.Pump(500)
            Dim intRows As Integer = auto.lvAttendList.Items.Count
            sbType(auto, "000999111")
            Assert.Equal("일치하는 정보가 없습니다.", auto.txtCardNumber.Text)
            Assert.Equal(intRows, auto.lvAttendList.Items.Count)
            auto.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CounselWithoutContentsOrReplyWithoutAnswerIsRefused()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim intMemberKey As Integer = fnAddMember("상담고객 빈칸", "")
            Dim add As New frmMemberCounselAdd(intMemberKey, 0)
            add.Show()
            Dialogs.Pump(300)
            Dialogs.Click(add.btnOk)
            Assert.NotEqual(DialogResult.OK, add.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상담 내용을 입력하여 주세요"))
            add.txtCounselContents.Text = "답변 없는 상담"
            Dialogs.Click(add.btnOk)
            Assert.Equal(DialogResult.OK, add.DialogResult)
            add.Dispose()

            Dim row As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_COUNSEL_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@MemberKey", intMemberKey)).Rows.Cast(Of DataRow)().Single()
            Dim reply As New frmMemberCounselReply(intMemberKey, CInt(row("CounselKey")))
            reply.Show()
            Dialogs.Pump(500)
            Dialogs.Click(reply.btnOk)
            Assert.NotEqual(DialogResult.OK, reply.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("답변 내용을 입력하여 주세요"))
            reply.Dispose()
        End Using
    End Sub
End Class
