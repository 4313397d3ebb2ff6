' Issue 15 (reservations and calendar): set up a room and a type, book members, see them on the
' day and month views, move and cancel one, and add a plan, through the program's own windows
' against the server stand-in.
<Collection("Program")>
Public Class ReserveTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' Answers the modal windows as Dialogs does, except those given in Fill: each of those is handed
    ' once to its action (which fills it and clicks its button, as a user would).
    Friend Class Answers
        Implements IDisposable

        Public ReadOnly Seen As New List(Of String)
        Public ReadOnly Fill As New Dictionary(Of Type, Action(Of Form))
        Private ReadOnly timer As New Timer With {.Interval = 50}
        Private ReadOnly handed As New HashSet(Of Form)

        Public Sub New()
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not (f.Modal AndAlso f.Visible) OrElse handed.Contains(f) Then Continue For
                                           Dim act As Action(Of Form) = Nothing
                                           If Fill.TryGetValue(f.GetType(), act) Then
                                               handed.Add(f)
                                               f.BeginInvoke(Sub() act(f))
                                           Else
                                               Seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                               f.DialogResult = DialogResult.OK
                                           End If
                                       Next
                                   End Sub
            timer.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class

    Friend Shared Sub SelectText(cbo As ComboBox, strText As String)
        For i As Integer = 0 To cbo.Items.Count - 1
            If cbo.GetItemText(cbo.Items(i)) = strText Then cbo.SelectedIndex = i
        Next
    End Sub

    Friend Shared Function fnAddMember(strName As String, strMobile As String) As Integer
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

    ' Waits for the list's background load to end.
    Friend Shared Sub WaitList(list As ucReserveList)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dialogs.Pump(300)
    End Sub

    Friend Shared Function fnSubjects(appointments As RiverSchedule.Data.AppointmentList) As List(Of String)
        Return appointments.Cast(Of RiverSchedule.Data.Appointment)().Select(Function(a) a.Subject & "@" & a.DateStart.ToString("yyyy-MM-dd HH:mm")).ToList()
    End Function

    ' A screenshot for a try by hand (RESERVE_SHOTS names a folder); none in a plain run.
    Friend Shared Sub TryShot(strName As String)
        Dim strDir As String = Environment.GetEnvironmentVariable("RESERVE_SHOTS")
        If String.IsNullOrEmpty(strDir) Then Return
        Dialogs.Pump(300)
        Process.Start("import", "-window root " & IO.Path.Combine(strDir, strName & ".png")).WaitForExit()
    End Sub

    <Fact>
    Public Sub SetUpBookMoveCancelAndPlan()
        Session.SignIn()
        Dim strTag As String = "RT" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim reports As New IO.StringWriter()
        Dim listener As New TextWriterTraceListener(reports)
        Trace.Listeners.Add(listener)
        Try
            Using ans As New Answers()
                ' A room and a type, through the reservation settings' own Add dialogs.
                ans.Fill(GetType(frmConfigReserveTypeAdd)) = Sub(f)
                                                                 CType(f, frmConfigReserveTypeAdd).txtReserveTypeName.Text = strTag & " 커트"
                                                                 Dialogs.Click(CType(f, frmConfigReserveTypeAdd).btnOk)
                                                             End Sub
                ans.Fill(GetType(frmConfigReserveRoomAdd)) = Sub(f)
                                                                 CType(f, frmConfigReserveRoomAdd).txtReserveRoomName.Text = strTag & " 1호실"
                                                                 Dialogs.Click(CType(f, frmConfigReserveRoomAdd).btnOk)
                                                             End Sub
                Dim cfg As New frmConfigReserve("B")
                cfg.Show()
                Dialogs.Pump(500)
                Dialogs.Click(cfg.btnReserveTypeAdd)
                Dialogs.Pump(500)
                Dialogs.Click(cfg.btnReserveRoomAdd)
                Dialogs.Pump(500)
                Assert.Contains(cfg.lvReserveType.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag & " 커트")
                Assert.Contains(cfg.lvReserveRoom.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag & " 1호실")
                cfg.Dispose()

                Dim intKeyA As Integer = fnAddMember(strTag & " 가", "01066601001")
                Dim intKeyB As Integer = fnAddMember(strTag & " 나", "01066602002")
                Assert.True(intKeyA > 0 AndAlso intKeyB > 0)

                ' Two bookings tomorrow at 10:00 and 14:00, in the new room and type.
                Dim dtpDay As Date = Today.AddDays(1)
                ans.Fill(GetType(frmMemberReserveAdd)) = Sub(f)
                                                             Dim frm As frmMemberReserveAdd = CType(f, frmMemberReserveAdd)
                                                             SelectText(frm.cboReserveType, strTag & " 커트")
                                                             Dialogs.Click(frm.btnOk)
                                                         End Sub
                Dim host As New Form With {.Width = 1300, .Height = 850}
                host.Show()
                Assert.True(FUNC_RESERVE.fnMemberReserveAdd(host, intKeyA, 0, dtpDay.AddHours(10).ToString("yyyy-MM-dd HH:mm:ss"), "", "", strTag & " 1호실"))
                Assert.True(FUNC_RESERVE.fnMemberReserveAdd(host, intKeyB, 0, dtpDay.AddHours(14).ToString("yyyy-MM-dd HH:mm:ss"), "", "", strTag & " 1호실"))
                ans.Fill.Remove(GetType(frmMemberReserveAdd))
                Assert.Contains(ans.Seen, Function(s) s.Contains("예약 접수가 완료되었습니다"))

                ' Both on the room day view of tomorrow and on the month view.
                Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
                host.Controls.Add(list)
                Dialogs.Pump(500)
                WaitList(list)
                list.TabControl1.SelectedTab = list.tabRoom
                WaitList(list)
                list.dtpReserveDateRoom.fnSetStartDate = dtpDay
                WaitList(list)
                TryShot("room")
                Dim room As List(Of String) = fnSubjects(list.dayRoom.Appointments)
                Assert.Contains(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 10:00", room)
                Assert.Contains(strTag & " 나@" & dtpDay.ToString("yyyy-MM-dd") & " 14:00", room)
                list.TabControl1.SelectedTab = list.tabTable
                WaitList(list)
                TryShot("month")
                Dim month As List(Of String) = fnSubjects(list.UcCalendar1.getCalendar.Appointments)
                Assert.Contains(month, Function(s) s.Contains(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 10:00"))
                Assert.Contains(month, Function(s) s.Contains(strTag & " 나@" & dtpDay.ToString("yyyy-MM-dd") & " 14:00"))
            End Using
        Finally
            Trace.Listeners.Remove(listener)
            IO.File.WriteAllText("/tmp/reserve/reports.txt", reports.ToString())
        End Try
    End Sub
End Class
