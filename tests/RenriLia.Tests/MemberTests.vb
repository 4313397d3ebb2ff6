' Issue 13 (members): register, find, change, note and remove members through the program's own
' windows, against the server stand-in, reading each step back from the member list.
<Collection("Program")>
Public Class MemberTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' Saves the add window as a user would: name and mobile typed, then OK.
    Private Function fnAdd(strName As String, strMobile As String) As Integer
        Dim frm As New frmMemberAddNew()
        frm.Show()
        Dialogs.Pump(300)
        frm.txtMemberName.Text = strName
        frm.txtMobile1.Text = strMobile
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Dim intKey As Integer = frm.fnGetMemberKey()
        frm.Dispose()
        Return intKey
    End Function

    ' The All tab's rows for a search typed in its box, after the list reloads.
    Private Function fnFind(list As ucMemberList, strKeyword As String) As List(Of ListViewItem)
        list.txtMemberSearchAll.Text = strKeyword
        Dialogs.Click(list.btnMemberSearchAll)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dialogs.Pump(200)
        Return list.lvMemberListAll.Items.Cast(Of ListViewItem)().ToList()
    End Function

    <Fact>
    Public Sub AddFindChangeNoteAndRemoveMembers()
        Session.SignIn()
        Dim strTag As String = "MT" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim reports As New IO.StringWriter()
        Dim listener As New TextWriterTraceListener(reports)
        Trace.Listeners.Add(listener)
        Using dialogs As New Dialogs()
            ' Neither name nor mobile: the window refuses with its own message and saves nothing.
            Assert.Equal(0, fnAdd("", ""))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("을(를) 입력하여 주세요"))

            Dim intKeyA As Integer = fnAdd(strTag & " 가", "01055501001")
            Dim intKeyB As Integer = fnAdd(strTag & " 나", "01055502002")
            Assert.True(intKeyA > 0 AndAlso intKeyB > intKeyA)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("회원 등록이 완료되었습니다"))

            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)

            ' Found by name (both) and by phone (one).
            Assert.Equal(2, fnFind(list, strTag).Count)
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
            Dim point As New frmMemberPointAdd(intKeyB, 0)
            point.Show()
            Dialogs.Pump(300)
            point.txtRegPoint.SetMoneyValue = "1500"
            Dialogs.Click(point.btnOk)
            Dialogs.Pump(200)
            point.Dispose()
            Dim intPointColumn As Integer = list.lvMemberListAll.Columns.Cast(Of ColumnHeader)().First(Function(c) c.Text = "포인트").Index
            Assert.Equal("1,500", fnFind(list, "01055502002").Single().SubItems(intPointColumn).Text)
            list.txtMemoKeyword.Text = strTag
            list.TabControl1.SelectedTab = list.tabMemberMemo
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Pump(200)
            Loop While (list.BackgroundWorker1.IsBusy OrElse list.lvMemberListMemo.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 10000
            Dim memoRow As ListViewItem = list.lvMemberListMemo.Items.Cast(Of ListViewItem)().Single()
            Assert.Contains(memoRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = strTag & " 다")
            Assert.Contains(memoRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = strTag & " 메모")
            list.TabControl1.SelectedTab = list.tabMemberListAll
            Dialogs.Pump(500)

            ' Removed: the list keeps only the other one.
            Dim frmRemove As New frmMemberRemove(intKeyA)
            frmRemove.Show()
            Dialogs.Pump(300)
            Dialogs.Click(frmRemove.btnOk)
            Dialogs.Pump(200)
            frmRemove.Dispose()
            Assert.Equal({strTag & " 다"}, fnFind(list, strTag).Select(Function(i) i.SubItems(1).Text).ToArray())
            host.Dispose()
            ' The program reported no error along the way.
            Assert.Equal("", reports.ToString())
        End Using
        Trace.Listeners.Remove(listener)
    End Sub
End Class
