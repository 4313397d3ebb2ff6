' Reservations and calendar: set up a room and a type, book members, see them on the
' day and month views, move and cancel one, and add a plan, through the program's own windows
' against the server stand-in.
<Collection("Program")>
Public Class ReserveTests
    ''' <summary>
    ''' The server fixture shared by the Program collection; the constructor keeps it so that xUnit
    ''' can supply it to this class.
    ''' </summary>
    Private ReadOnly fixture As ServerFixture

    ''' <summary>
    ''' xUnit passes in the collection's fixture. Test classes marked with the same collection do
    ''' not run in parallel with each other, so these tests take turns on one server and one
    ''' signed-in session.
    ''' </summary>
    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' Answers the modal windows as Dialogs does, except those given in Fill: each of those is handed
    ' once to its action (which fills it and clicks its button, as a user would).
    Friend Class Answers
        Implements IDisposable

        ''' <summary>
        ''' Each modal that is auto-answered adds one entry here: its type name, a colon, then the
        ''' text of all its labels joined by spaces. Tests search these strings with Contains, so a
        ''' message still matches wherever it falls among the labels.
        ''' </summary>
        Public ReadOnly Seen As New List(Of String)
        ''' <summary>
        ''' Keyed by the form's exact runtime type. A test may replace or remove an entry between
        ''' steps, and the next tick uses the new action. A modal whose type has no entry is
        ''' recorded in Seen and closed with OK.
        ''' </summary>
        Public ReadOnly Fill As New Dictionary(Of Type, Action(Of Form))
        ''' <summary>
        ''' Tick is raised on the UI thread only while messages are being pumped. That happens
        ''' inside any ShowDialog loop and inside Dialogs.Pump, which lets the test thread, blocked
        ''' in a modal opened by a click, still have that modal answered every 50 ms.
        ''' </summary>
        Private ReadOnly timer As New Timer With {.Interval = 50}
        ''' <summary>
        ''' Forms already passed to a Fill action. Without this set, the same open form would be
        ''' given to its action again on every tick while it stays open, for example while its
        ''' button's handler shows a message box.
        ''' </summary>
        Private ReadOnly handed As New HashSet(Of Form)

        Public Sub New()
            AddHandler timer.Tick, Sub()
                                       ' The list is a snapshot, because answering a form can
                                       ' close it or open another and so change
                                       ' Application.OpenForms while the loop runs.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           ' Skips forms that are hidden or not shown modally,
                                           ' such as the booking windows the tests open with Show.
                                           ' Also skips forms already handed over; those stay open
                                           ' until their own action closes them.
                                           If Not (f.Modal AndAlso f.Visible) OrElse handed.Contains(f) Then Continue For
                                           Dim act As Action(Of Form) = Nothing
                                           ' A form type with a Fill entry is given to its action.
                                           ' Any other modal falls through to the
                                           ' record-and-accept branch.
                                           If Fill.TryGetValue(f.GetType(), act) Then
                                               handed.Add(f)
                                               ' BeginInvoke posts the action, so the tick handler
                                               ' returns at once. The fill and click then run as an
                                               ' ordinary message in the modal's own loop, and any
                                               ' dialog they open is answered by later ticks.
                                               f.BeginInvoke(Sub() act(f))
                                           Else
                                               ' Records the message before closing, so tests can
                                               ' assert on refusals and confirmations they never
                                               ' see on screen.
                                               Seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                               ' Setting DialogResult on a modal form ends its
                                               ' ShowDialog loop with that result, so the code that
                                               ' opened it goes on as if the user pressed OK.
                                               f.DialogResult = DialogResult.OK
                                           End If
                                       Next
                                   End Sub
            timer.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Disposing the timer stops the ticks. A modal that opens after the Using block would
            ' then wait for a real user.
            timer.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Matches on GetItemText, so the comparison uses the text the combo box shows, not the bound
    ''' value. The loop runs to the end, so the last matching item wins. If nothing matches, the
    ''' selection is left as it was and no error is raised; a later assertion has to catch that.
    ''' </summary>
    Friend Shared Sub SelectText(cbo As ComboBox, strText As String)
        For i As Integer = 0 To cbo.Items.Count - 1
            If cbo.GetItemText(cbo.Items(i)) = strText Then cbo.SelectedIndex = i
        Next
    End Sub

    ''' <summary>
    ''' Adds a member through the member window exactly as a user would: show it, fill the name and
    ''' first mobile, click OK. It then returns the key the form reports. Every caller here runs it
    ''' inside an Answers block, which answers the save's confirmation box.
    ''' </summary>
    Friend Shared Function fnAddMember(strName As String, strMobile As String) As Integer
        Dim frm As New frmMemberAddNew()
        frm.Show()
        ' Lets the form's Load and any start-up loading run before its text boxes are filled;
        ' otherwise the load could overwrite what is typed.
        Dialogs.Pump(300)
        frm.txtMemberName.Text = strName
        frm.txtMobile1.Text = strMobile
        Dialogs.Click(frm.btnOk)
        ' Gives the save, and the confirmation box it raises, time to finish before the key is
        ' read.
        Dialogs.Pump(200)
        Dim intKey As Integer = frm.fnGetMemberKey()
        frm.Dispose()
        Return intKey
    End Function

    ' Waits for the list's background load to end.
    Friend Shared Sub WaitList(list As ucReserveList)
        ' Polls every 200 ms until the list's background worker is idle, or for at most 10
        ' seconds. Reaching the time limit does not fail the test; the caller's assertions do. If
        ' the worker has not started yet, the loop ends after one pump.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        ' An extra pump after the load so that painting and other work posted to the window after
        ' the load has run before the caller reads the control.
        Dialogs.Pump(300)
    End Sub

    ''' <summary>
    ''' Turns each appointment into "subject@yyyy-MM-dd HH:mm". For example, subject S starting
    ''' tomorrow at 10:00 gives "S@&lt;tomorrow's date&gt; 10:00". Seconds are dropped, so a start
    ''' of 10:00:30 also reads 10:00.
    ''' </summary>
    Friend Shared Function fnSubjects(appointments As RiverSchedule.Data.AppointmentList) As List(Of String)
        Return appointments.Cast(Of RiverSchedule.Data.Appointment)().Select(Function(a) a.Subject & "@" & a.DateStart.ToString("yyyy-MM-dd HH:mm")).ToList()
    End Function

    ' A screenshot for a try by hand (RESERVE_SHOTS names a folder); none in a plain run.
    Friend Shared Sub TryShot(strName As String)
        ' Screenshots are taken only when RESERVE_SHOTS is set. Without it the method returns
        ' before pumping, so a plain run spends no time here.
        Dim strDir As String = Environment.GetEnvironmentVariable("RESERVE_SHOTS")
        If String.IsNullOrEmpty(strDir) Then Return
        Dialogs.Pump(300)
        ' Runs the external import command to grab the whole screen (-window root) into the folder
        ' as <name>.png. WaitForExit makes the test wait, so the screen does not change before it
        ' is captured.
        Process.Start("import", "-window root " & IO.Path.Combine(strDir, strName & ".png")).WaitForExit()
    End Sub

    ' Where the schedule drew the entry whose subject is given (as a user sees it on screen).
    Friend Shared Function fnBounds(ctl As RiverSchedule.ScheduleControlBase, strSubject As String) As Drawing.Rectangle
        ' Refresh paints synchronously, so the schedule's private hit-area list is rebuilt from
        ' the current layout before it is read. Bounds read before a repaint could belong to
        ' entries that have since moved.
        ctl.Refresh()
        ' Reads the private hitAreas field by reflection. Its elements are then used late-bound
        ' (hit.Appointment, hit.Bounds), because their type is not reachable from here.
        Dim hits As IEnumerable = GetType(RiverSchedule.ScheduleControlBase).GetField("hitAreas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(ctl)
        For Each hit As Object In hits
            ' Returns the first drawn area whose appointment has this exact subject. A status
            ' prefix added to the subject would stop it matching.
            If CType(hit.Appointment, RiverSchedule.Data.Appointment).Subject = strSubject Then Return CType(hit.Bounds, Drawing.Rectangle)
        Next
        ' An entry that is missing or not drawn fails the test with its subject named, instead of
        ' returning an empty rectangle the later mouse steps would act on silently.
        Throw New Xunit.Sdk.XunitException("not drawn: " & strSubject)
    End Function

    ' A left-button mouse event on the control, as the user's hand gives it.
    Friend Shared Sub Mouse(ctl As Control, strEvent As String, x As Integer, y As Integer)
        ' Calls the control's protected handler (for example OnMouseDown) by name, with a left
        ' button, one click and no wheel delta. The control's own logic then runs as for real
        ' input, without moving the system cursor. strEvent must be the exact method name.
        GetType(Control).GetMethod(strEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        ' Pumps after each event, so that windows or reloads the handler starts get the chance to
        ' open or run.
        Dialogs.Pump(200)
    End Sub

    <Fact>
    Public Sub SetUpBookMoveCancelAndPlan()
        Session.SignIn()
        ' "RT" plus six hex characters from a new GUID. Every name made in this test carries it,
        ' so assertions find this run's rows among whatever earlier runs left on the server.
        Dim strTag As String = "RT" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            ' A room and a type, through the reservation settings' own Add dialogs.
            ' Each is added twice: the second of the same name is refused, its dialog cancelled.
            ans.Fill(GetType(frmConfigReserveTypeAdd)) = Sub(f)
                                                             CType(f, frmConfigReserveTypeAdd).txtReserveTypeName.Text = strTag & " 커트"
                                                             Dialogs.Click(CType(f, frmConfigReserveTypeAdd).btnOk)
                                                             If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                                         End Sub
            ' The same pattern for rooms: the first add succeeds, and the duplicate is refused and
            ' cancelled.
            ans.Fill(GetType(frmConfigReserveRoomAdd)) = Sub(f)
                                                             CType(f, frmConfigReserveRoomAdd).txtReserveRoomName.Text = strTag & " 1호실"
                                                             Dialogs.Click(CType(f, frmConfigReserveRoomAdd).btnOk)
                                                             If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                                         End Sub
            Dim cfg As New frmConfigReserve("B")
            cfg.Show()
            Dialogs.Pump(500)
            ' Each round opens the type and room Add dialogs once. Round one creates both. Round
            ' two repeats the same names, and the refusal message boxes are recorded in Seen by
            ' Answers.
            For i As Integer = 1 To 2
                Dialogs.Click(cfg.btnReserveTypeAdd)
                Dialogs.Pump(500)
                Dialogs.Click(cfg.btnReserveRoomAdd)
                Dialogs.Pump(500)
            Next
            ' The refusal for the duplicate type must have been shown, or the second add was not
            ' stopped.
            Assert.Contains(ans.Seen, Function(s) s.Contains("이미 등록된 예약 유형입니다."))
            Assert.Contains(ans.Seen, Function(s) s.Contains("이미 등록된 호실명입니다."))
            ' A second type renamed to the first one's name is refused the same way; it keeps its own.
            ans.Fill(GetType(frmConfigReserveTypeAdd)) = Sub(f)
                                                             Dim frmType As frmConfigReserveTypeAdd = CType(f, frmConfigReserveTypeAdd)
                                                             frmType.txtReserveTypeName.Text = strTag & If(frmType.txtReserveTypeName.Text = "", " 펌", " 커트")
                                                             Dialogs.Click(frmType.btnOk)
                                                             If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                                         End Sub
            ' Adds the second type under its own name through the handler above.
            Dialogs.Click(cfg.btnReserveTypeAdd)
            Dialogs.Pump(500)
            ' Selects the new type's row, so Modify acts on it. First throws if the add did not
            ' list it.
            cfg.lvReserveType.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = strTag & " 펌").Selected = True
            Dialogs.Click(cfg.btnReserveTypeMofidy)
            Dialogs.Pump(500)
            ' Two refusals in all: the duplicate add in the loop and the rename just tried.
            Assert.Equal(2, ans.Seen.Where(Function(s) s.Contains("이미 등록된 예약 유형입니다.")).Count())
            ' The refused rename leaves the second type listed once, under its own name.
            Assert.Single(cfg.lvReserveType.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag & " 펌")
            ' The cancel reason made here is picked by its text in the cancel step further down.
            ans.Fill(GetType(frmConfigReserveCancelReasonAdd)) = Sub(f)
                                                                     CType(f, frmConfigReserveCancelReasonAdd).txtCancelReasonName.Text = strTag & " 고객 사정"
                                                                     Dialogs.Click(CType(f, frmConfigReserveCancelReasonAdd).btnOk)
                                                                 End Sub
            ' No refusal is expected here, because the name is new to this run.
            Dialogs.Click(cfg.btnCancelReasonAdd)
            Dialogs.Pump(500)
            Assert.Contains(cfg.lvCancelReason.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag & " 고객 사정")
            ' Exactly one row of each name shows that the duplicate attempts added nothing.
            Assert.Single(cfg.lvReserveType.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag & " 커트")
            Assert.Single(cfg.lvReserveRoom.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag & " 1호실")
            ' Disposing the settings window leaves the room, type and reason on the server for the
            ' bookings below.
            cfg.Dispose()

            ' Two members with different mobiles; a key above zero from each shows both saves
            ' returned a key.
            Dim intKeyA As Integer = fnAddMember(strTag & " 가", "01066601001")
            Dim intKeyB As Integer = fnAddMember(strTag & " 나", "01066602002")
            Assert.True(intKeyA > 0 AndAlso intKeyB > 0)

            ' Two bookings tomorrow at 10:00 and 14:00, in the new room and type.
            Dim dtpDay As Date = Today.AddDays(1)
            ' The booking window opened by fnMemberReserveAdd is filled here: the new type is
            ' picked by its text and OK is clicked. The room is already given by name in the call.
            ans.Fill(GetType(frmMemberReserveAdd)) = Sub(f)
                                                         Dim frm As frmMemberReserveAdd = CType(f, frmMemberReserveAdd)
                                                         SelectText(frm.cboReserveType, strTag & " 커트")
                                                         Dialogs.Click(frm.btnOk)
                                                     End Sub
            ' A plain form, 1300 by 850, that owns the booking windows and later hosts the list.
            ' At this size the day view has room to draw both entries, which the drag step
            ' measures.
            Dim host As New Form With {.Width = 1300, .Height = 850}
            host.Show()
            ' The start is passed as "yyyy-MM-dd HH:mm:ss", for example tomorrow + 10 h gives
            ' "<date> 10:00:00", together with the room name. A True result means the booking was
            ' made.
            Assert.True(FUNC_RESERVE.fnMemberReserveAdd(host, intKeyA, 0, dtpDay.AddHours(10).ToString("yyyy-MM-dd HH:mm:ss"), "", "", strTag & " 1호실"))
            Assert.True(FUNC_RESERVE.fnMemberReserveAdd(host, intKeyB, 0, dtpDay.AddHours(14).ToString("yyyy-MM-dd HH:mm:ss"), "", "", strTag & " 1호실"))
            ' Removed, so that the next booking window (the one the drag opens) gets its own
            ' handler, not this one that changes the type.
            ans.Fill.Remove(GetType(frmMemberReserveAdd))
            ' The confirmation box that follows a saved booking is auto-answered and recorded.
            Assert.Contains(ans.Seen, Function(s) s.Contains("예약 접수가 완료되었습니다"))

            ' Both on the room day view of tomorrow and on the month view.
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            Dialogs.Pump(500)
            WaitList(list)
            ' Each tab or date change is followed by WaitList, so whatever load it starts is over
            ' before the next step.
            list.TabControl1.SelectedTab = list.tabRoom
            WaitList(list)
            ' Moves the room day view to tomorrow, the day of the two bookings.
            list.dtpReserveDateRoom.fnSetStartDate = dtpDay
            WaitList(list)
            TryShot("room")
            Dim room As List(Of String) = fnSubjects(list.dayRoom.Appointments)
            ' The day view shows 가 at 10:00 and 나 at 14:00 under their plain subjects.
            Assert.Contains(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 10:00", room)
            Assert.Contains(strTag & " 나@" & dtpDay.ToString("yyyy-MM-dd") & " 14:00", room)
            list.TabControl1.SelectedTab = list.tabTable
            WaitList(list)
            TryShot("month")
            ' The month calendar's appointments are matched as substrings, so any text the month
            ' view puts around the subject still matches.
            Dim month As List(Of String) = fnSubjects(list.UcCalendar1.getCalendar.Appointments)
            Assert.Contains(month, Function(s) s.Contains(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 10:00"))
            Assert.Contains(month, Function(s) s.Contains(strTag & " 나@" & dtpDay.ToString("yyyy-MM-dd") & " 14:00"))

            ' Move: 가 dragged from 10:00 to 16:00 in its room; the booking window opens with the
            ' new time and saves it.
            list.TabControl1.SelectedTab = list.tabRoom
            WaitList(list)
            ' Both entries are measured on the room day view so that the time scale can be worked
            ' out from the screen.
            Dim rA As Drawing.Rectangle = fnBounds(list.dayRoom, strTag & " 가")
            Dim rB As Drawing.Rectangle = fnBounds(list.dayRoom, strTag & " 나")
            ' 10:00 and 14:00 are four hours apart, so half their gap is two hours, and 14:00 plus
            ' that is 16:00. With 10:00 at y = 100 and 14:00 at y = 300, this gives 300 + 100 + 2
            ' = 402. The 2 px puts the point just inside the 16:00 slot, clear of its edge.
            Dim intY16 As Integer = rB.Top + (rB.Top - rA.Top) \ 2 + 2
            ' The drag opens the booking window with the new time already in it; the handler only
            ' saves.
            ans.Fill(GetType(frmMemberReserveAdd)) = Sub(f) Dialogs.Click(CType(f, frmMemberReserveAdd).btnOk)
            ' Presses 20 px in and 3 px below the top of 가's entry, inside it, so the press grabs
            ' that booking.
            Mouse(list.dayRoom, "OnMouseDown", rA.Left + 20, rA.Top + 3)
            ' Moves straight down at the same x, so the booking stays in its room's column and
            ' only its time changes.
            Mouse(list.dayRoom, "OnMouseMove", rA.Left + 20, intY16)
            Mouse(list.dayRoom, "OnMouseUp", rA.Left + 20, intY16)
            WaitList(list)
            ans.Fill.Remove(GetType(frmMemberReserveAdd))
            ' The save after the drop must end in the edit confirmation box.
            Assert.Contains(ans.Seen, Function(s) s.Contains("예약 수정이 완료되었습니다"))
            ' The list reloads once the booking window has closed; wait for it as a user would.
            Dim swMove As Stopwatch = Stopwatch.StartNew()
            ' Re-reads the day view until 가 shows at 16:00, or for at most 10 seconds, calling
            ' WaitList between reads while the list reloads after the booking window closes.
            Do
                room = fnSubjects(list.dayRoom.Appointments)
                If room.Contains(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 16:00") OrElse swMove.ElapsedMilliseconds > 10000 Then Exit Do
                WaitList(list)
            Loop
            Assert.Contains(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 16:00", room)
            ' The old time is gone, so the booking was moved, not copied.
            Assert.DoesNotContain(strTag & " 가@" & dtpDay.ToString("yyyy-MM-dd") & " 10:00", room)

            ' Cancel: 나 selected, its status changed to cancelled with the reason set up above.
            rB = fnBounds(list.dayRoom, strTag & " 나")
            ' Pressing and releasing at the same point selects 나 without dragging it.
            Mouse(list.dayRoom, "OnMouseDown", rB.Left + 20, rB.Top + 3)
            Mouse(list.dayRoom, "OnMouseUp", rB.Left + 20, rB.Top + 3)
            ' The status window is answered with its cancel-status button, which leads to the
            ' reason window.
            ans.Fill(GetType(frmMemberReserveStatusModify)) = Sub(f) Dialogs.Click(CType(f, frmMemberReserveStatusModify).btnStatusCencel)
            ' The reason window lists the reasons as controls in FlowLayoutPanel1. The one with
            ' this run's reason text is clicked; First throws if it is not offered.
            ans.Fill(GetType(frmMemberReserveCancelReason)) = Sub(f) Dialogs.Click(CType(f, frmMemberReserveCancelReason).FlowLayoutPanel1.Controls.Cast(Of Control)().First(Function(b) b.Text = strTag & " 고객 사정"))
            ' Opens the status window for the entry selected on the day view.
            Dialogs.Click(list.btnRoomReserveStatus)
            WaitList(list)
            TryShot("cancel")
            ' Each appointment carries its DataRow in Tag. 나's row is found by member key; First
            ' throws if it is gone from the view.
            Dim rowB As DataRow = list.dayRoom.Appointments.Cast(Of RiverSchedule.Data.Appointment)().Select(Function(a) CType(a.Tag, DataRow)).First(Function(r) r("MemberKey") = intKeyB)
            Assert.Equal("취소", rowB("ReserveStatus"))
            ' The reason stored on the booking is the one picked in the reason window.
            Assert.Equal(strTag & " 고객 사정", rowB("CancelReasonText"))
            ' After cancelling, the subject starts with "취소 ", and the time stays 14:00.
            Assert.Contains("취소 " & strTag & " 나@" & dtpDay.ToString("yyyy-MM-dd") & " 14:00", fnSubjects(list.dayRoom.Appointments))
            ' Disposing the host also disposes the list it contains.
            host.Dispose()
        End Using
    End Sub

    ' A booking with no start time chosen is refused with the window's own message, and nothing
    ' is saved.
    <Fact>
    Public Sub BookingWithNoTimeIsRefused()
        Session.SignIn()
        ' A fresh tag and member, so the later query of this member's bookings can only see what
        ' this test saved.
        Dim strTag As String = "RN" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember(strTag & " 다", "01066603003")
            ' Opens the booking window for a new booking (key 0) with no start preset. It is not
            ' modal, so the test fills and clicks it directly.
            Dim frm As New frmMemberReserveAdd(intKey, 0, "", "", "", "")
            frm.Show()
            Dialogs.Pump(500)
            ' The start minute unselected (Ctrl+click on the chosen item).
            frm.lbReserveTimeMinute.SelectedIndex = -1
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(ans.Seen, Function(s) s.Contains("예약 시간을 선택하여 주세요."))
            ' The success box must not appear alongside the refusal.
            Assert.DoesNotContain(ans.Seen, Function(s) s.Contains("예약 접수가 완료되었습니다"))
            frm.Dispose()
            ' Queries the member's bookings straight from the server. The member is new, so any
            ' row would have come from this window.
            Dim dtSaved As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey))
            Assert.Equal(0, dtSaved.Rows.Count)
        End Using
    End Sub

    ' A plan added from the schedule's calendar (its add button, on the selected day) shows on that
    ' calendar.
    <Fact>
    Public Sub PlanAddedShowsOnCalendar()
        Session.SignIn()
        Dim strTag As String = "RP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            Dim host As New Form With {.Width = 1300, .Height = 850}
            ' The community list on its business-plan tab, hosted full size so its calendar lays
            ' out.
            Dim community As New ucCommunityList("tabBizPlan") With {.Dock = DockStyle.Fill}
            host.Controls.Add(community)
            host.Show()
            ' A longer first pump, so the control's initial load finishes before the add button is
            ' clicked.
            Dialogs.Pump(1000)
            ans.Fill(GetType(frmPlanAdd)) = Sub(f)
                                                CType(f, frmPlanAdd).txtPlanTitle.Text = strTag & " 재료 입고"
                                                Dialogs.Click(CType(f, frmPlanAdd).btnOk)
                                            End Sub
            ' The add button opens frmPlanAdd modally; the Fill handler gives it a title and
            ' saves.
            Dialogs.Click(community.btnPlanAdd)
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' Waits for the calendar reload the save starts, for at most 10 seconds.
            Do
                Dialogs.Pump(200)
            Loop While community.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
            Dialogs.Pump(300)
            TryShot("plan")
            Assert.Contains(ans.Seen, Function(s) s.Contains("일정 등록이 완료되었습니다"))
            ' Matched as a substring, since the calendar subject may carry more than the title.
            Assert.Contains(community.UcCalendar1.getCalendar.Appointments.Cast(Of RiverSchedule.Data.Appointment)(), Function(a) a.Subject.Contains(strTag & " 재료 입고"))
            host.Dispose()
        End Using
    End Sub

    ' Picks the list's item whose code is the value given (an hour or a minute of the booking form).
    Private Shared Sub SelectCode(lb As ListBox, intValue As Integer)
        ' Each item wraps a code row read through RcCode. The first code value is compared as an
        ' integer, for example 10 for the 10 o'clock item. First throws when no item has the
        ' value, so a time the list does not offer fails the test.
        lb.SelectedIndex = Enumerable.Range(0, lb.Items.Count).First(Function(i) CInt(RiverControl.RcCode.fnCtype(lb.Items(i)).fnCode(0)) = intValue)
    End Sub

    ' A booking form for the member on the day given, from one time to another (hours and minutes).
    Private Shared Function fnBookingForm(intMemberKey As Integer, dtpDay As Date, intFromH As Integer, intFromM As Integer, intToH As Integer, intToM As Integer, Optional strStaff As String = "") As frmMemberReserveAdd
        ' The start goes into the constructor as "yyyy-MM-dd HH:mm:ss" and is then also picked in
        ' the hour and minute lists. The end time is set only through the lists.
        Dim frm As New frmMemberReserveAdd(intMemberKey, 0, dtpDay.AddHours(intFromH).AddMinutes(intFromM).ToString("yyyy-MM-dd HH:mm:ss"), "", "", "")
        frm.Show()
        Dialogs.Pump(500)
        ' Staff is picked only when a name is given. An empty name leaves the window's own choice.
        If strStaff.Length > 0 Then SelectText(frm.cboReserveUserName, strStaff)
        SelectCode(frm.lbReserveTimeHour, intFromH)
        SelectCode(frm.lbReserveTimeMinute, intFromM)
        SelectCode(frm.lbReserveEndHour, intToH)
        SelectCode(frm.lbReserveEndMinute, intToM)
        ' Returned shown and unsaved; the caller clicks OK or another button and disposes it.
        Return frm
    End Function

    ' The double-booking check of the booking form: a booking that overlaps another of the same
    ' staff member is counted, and on Yes the clash window lists the other booking; one that only
    ' meets it (ends where the next begins) has none.
    <Fact>
    Public Sub DoubleBookingCheckFindsOverlapsOnly()
        Session.SignIn()
        Dim strTag As String = "RD" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A day 60 to 3,059 days ahead, picked at random, makes it unlikely that bookings from
        ' other tests or runs fall on it for the same staff.
        Dim dtpDay As Date = Today.AddDays(60 + New Random().Next(0, 3000))
        Dim intKeyA, intKeyB As Integer
        ' Bookings have an end time (the reservation settings' end-time option, as they leave it).
        VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True
        Try
            Using ans As New Answers()
                intKeyA = fnAddMember(strTag & " 가", "01066604004")
                intKeyB = fnAddMember(strTag & " 나", "01066605005")
                ' The staff member both are booked with, added in the staff window; the program's
                ' lists are read again as at sign-in.
                Dim staff As New frmStaffAdd()
                staff.Show()
                Dialogs.Pump(300)
                ' The staff name carries the tag, so the booking windows can pick this staff
                ' member by text.
                staff.txtLoginName.Text = strTag & " 직원"
                staff.chkUseTF.Checked = False
                staff.chkMobileTF.Checked = False
                Dialogs.Click(staff.btnOk)
                Dialogs.Pump(300)
                staff.Dispose()
                ' Reloads the program's lists, as at sign-in, so the booking window's staff combo
                ' includes the staff just added.
                VARS_COMBO.fnInitDataSet()
                ' 가 is booked with the staff from 10:00 to 11:00.
                Dim frmA As frmMemberReserveAdd = fnBookingForm(intKeyA, dtpDay, 10, 0, 11, 0, strTag & " 직원")
                Dialogs.Click(frmA.btnOk)
                Dialogs.Pump(300)
                Assert.Contains(ans.Seen, Function(s) s.Contains("예약 접수가 완료되었습니다"))
                frmA.Dispose()
            End Using

            ' 나 from 10:30 to 11:30, with the same staff: it overlaps 가 by 30 minutes. It is not
            ' saved; only the check is run.
            Dim frmB As frmMemberReserveAdd = fnBookingForm(intKeyB, dtpDay, 10, 30, 11, 30, strTag & " 직원")
            Dim clash As New List(Of String)
            Using ans As New Answers()
                ' The check's count message is recorded from its labels and answered Yes, which
                ' opens the clash window.
                ans.Fill(GetType(RiverControl.frmMessageBox)) = Sub(f)
                                                                    clash.Add(String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                                                    f.DialogResult = DialogResult.Yes
                                                                End Sub
                ans.Fill(GetType(frmMemberReserveDupliCheck)) = Sub(f)
                                                                    Dim lv As ListView = CType(f, frmMemberReserveDupliCheck).lvReserve
                                                                    ' Each clash row is recorded as its text and third
                                                                    ' column. The assertion below expects "<date> 10:00
                                                                    ' <tag> 가", the start and the member of the other
                                                                    ' booking.
                                                                    clash.AddRange(lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.SubItems(2).Text))
                                                                    TryShot("duplicheck")
                                                                    f.DialogResult = DialogResult.OK
                                                                End Sub
                Dialogs.Click(frmB.btnDupliCheck)
                Dialogs.Pump(300)
            End Using
            ' One clash, since only 가 overlaps.
            Assert.Contains(clash, Function(s) s.Contains("1건의 중복 예약이 있습니다"))
            Assert.Contains(dtpDay.ToString("yyyy-MM-dd") & " 10:00 " & strTag & " 가", clash)

            Using ans As New Answers()
                ' 나 moves to 11:00 to 12:00. The end minute is left at 30, so the window holds
                ' 11:00 to 12:30, which starts exactly where 가 ends and does not overlap it.
                SelectCode(frmB.lbReserveTimeHour, 11)
                SelectCode(frmB.lbReserveTimeMinute, 0)
                SelectCode(frmB.lbReserveEndHour, 12)
                Dialogs.Click(frmB.btnDupliCheck)
                Dialogs.Pump(300)
                ' With no overlap, the check answers with its no-clash message, recorded by
                ' Answers.
                Assert.Contains(ans.Seen, Function(s) s.Contains("중복된 예약건이 없습니다."))
            End Using
            frmB.Dispose()
        Finally
            ' Runs even when an assertion fails, so later tests do not inherit the end-time
            ' option.
            VARS_RESERVE.VARS_RESERVE_END_TIME_TF = False
        End Try
    End Sub

    ' A repeating booking (the repeat window: weekly, until three weeks on) stores the booking and
    ' each repeat, at its time, in one group.
    <Fact>
    Public Sub RepeatingBookingStoresEachRepeat()
        Session.SignIn()
        Dim strTag As String = "RL" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dtpDay As Date = Today.AddDays(60 + New Random().Next(0, 3000))
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember(strTag & " 라", "01066606006")
            ' Loop type index 1, an interval of 1 and an end 21 days on. The assertion below
            ' confirms that these give repeats every 7 days.
            ans.Fill(GetType(frmPlanLoopSet)) = Sub(f)
                                                    Dim loopSet As frmPlanLoopSet = CType(f, frmPlanLoopSet)
                                                    loopSet.cboLoopType.SelectedIndex = 1
                                                    loopSet.numInterval.Value = 1
                                                    loopSet.dtpEndDate.Value = dtpDay.AddDays(21)
                                                    TryShot("loopset")
                                                    Dialogs.Click(loopSet.btnOk)
                                                End Sub
            ' A 15:30 to 16:30 booking saved through the repeat button instead of OK.
            Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay, 15, 30, 16, 30)
            Dialogs.Click(frm.btnSaveLoop)
            Dialogs.Pump(300)
            Assert.Contains(ans.Seen, Function(s) s.Contains("예약 접수가 완료되었습니다"))
            frm.Dispose()
            Dim dtSaved As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey))
            ' Four starts at day + 0, 7, 14 and 21, each at 15.5 h (15:30), read back sorted. The
            ' repeat on the end date itself is stored.
            Assert.Equal({0, 7, 14, 21}.Select(Function(d) dtpDay.AddDays(d).AddHours(15.5)).ToList(), dtSaved.Rows.Cast(Of DataRow)().Select(Function(r) CDate(r("ReserveDate"))).OrderBy(Function(d) d).ToList())
            ' All four rows share one group key.
            Assert.Single(dtSaved.Rows.Cast(Of DataRow)().Select(Function(r) r("ReserveGroupKey").ToString()).Distinct())
            ' The shared group key is not 0.
            Assert.NotEqual("0", dtSaved.Rows(0)("ReserveGroupKey").ToString())
        End Using
    End Sub

    ' The main window's minute tick raises the coming-up alerts: a booking five minutes ahead (its
    ' member and time), and the time table's bell five minutes ahead; a text message from a
    ' member's mobile on the caller-ID line raises the message alert with the member and the text.
    <Fact>
    Public Sub MainWindowRaisesComingUpAndMessageAlerts()
        Session.SignIn()
        Dim strTag As String = "RA" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The program's stored settings. The two alert flags are saved and put back; the caller-ID
        ' values are reset to empty in Finally.
        Dim cfg = Global.RenriLia.My.MySettings.Default
        ' The shop's settings: reservation and bell alerts, a one-minute booking grid, KT caller ID
        ' with message alerts.
        VARS_RESERVE.VARS_RESERVE_POPUP_TF = True
        ' A one-minute booking grid lets the start be set to any minute, such as the minute
        ' computed below.
        VARS_RESERVE.VARS_RESERVE_MINUTE_GAP = 1
        Dim blnAheadWas As Boolean = cfg.CONFIG_TIME_POPUP_AHEAD_TF, blnSmsWas As Boolean = cfg.CONFIG_SMS_ALERT_TF
        cfg.CONFIG_TIME_POPUP_AHEAD_TF = True
        cfg.CONFIG_CID_USEDIV = "A"
        cfg.CONFIG_CID_ID = "cid-A"
        cfg.CONFIG_CID_PW = "pw"
        cfg.CONFIG_SMS_ALERT_TF = True
        Dim main As frmMainMdi5 = Nothing
        Try
            Using ans As New Answers()
                ' A random 8-digit mobile, so the message below maps to this member alone.
                Dim strMobile As String = "010" & (New Random()).Next(10000000, 99999999).ToString()
                Dim intKey As Integer = fnAddMember(strTag & " 마", strMobile)
                ' Six minutes on from the start of this minute: five ahead at the next minute tick.
                While Now.Second > 40
                    Dialogs.Pump(500)
                End While
                ' The start of the current minute plus six. For example, at 14:03:20 this is
                ' 14:09, and the tick at 14:04 finds it five minutes ahead.
                Dim dtpAt As Date = Now.Date.AddHours(Now.Hour).AddMinutes(Now.Minute + 6)
                ' Start and end are the same minute.
                Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpAt.Date, dtpAt.Hour, dtpAt.Minute, dtpAt.Hour, dtpAt.Minute)
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
                frm.Dispose()
                ' A time table whose bell rings then (the time table window's start sets it going).
                Dim intDiv As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_TIME_TIMEDIV_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@TimeDivName", strTag), New SqlClient.SqlParameter("@ActiveTF", True)))
                ' A time-table entry in that division whose chime is at dtpAt, on dtpAt's weekday
                ' number.
                DBCONN.fnGetExecProcScalar(0, "CS_TIME_TIMETABLE_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@TimeDivKey", intDiv),
                                           New SqlClient.SqlParameter("@TimeTableName", strTag & " 2교시"), New SqlClient.SqlParameter("@ChimeTime", dtpAt), New SqlClient.SqlParameter("@WeekDate", CInt(dtpAt.DayOfWeek)))
                VARS.VARS_TIME_START_TF = True

                ' The main window is made after the booking and the time table exist, so its
                ' minute tick can find them.
                main = New frmMainMdi5()
                main.Show()
                ' The caller-ID device joins the window once its start-up has run.
                Dim swStart As Stopwatch = Stopwatch.StartNew()
                ' Waits up to 20 seconds for the caller-ID control to be added to the main window.
                Do
                    Dialogs.Pump(500)
                Loop Until main.Controls.OfType(Of AxKTPCBizLib.AxKTPCBizX)().Any() OrElse swStart.ElapsedMilliseconds > 20000
                ' Single throws if no caller-ID control was added, or more than one.
                Dim kt = main.Controls.OfType(Of AxKTPCBizLib.AxKTPCBizX)().Single()
                ' Raises the control's SMS event with this member's mobile as the first argument
                ' and the tagged text as the message, as a message arriving on the line would.
                kt.RaiseEventSMS(New AxKTPCBizLib._IKTPCBizXEvents_EventSMSEvent(strMobile, "0212345678", strTag & " 내일 방문 가능할까요?"))
                Dialogs.Pump(500)
                ' The alert is found by member name, which shows that the mobile was matched to
                ' this member.
                Dim sms As frmMemberAlertSms = Application.OpenForms.OfType(Of frmMemberAlertSms)().First(Function(f) f.txtMemberName.Text = strTag & " 마")
                Assert.Equal(strTag & " 내일 방문 가능할까요?", sms.txtMessage.Text)

                Dim sw As Stopwatch = Stopwatch.StartNew()
                ' Waits up to 90 seconds, more than one minute tick, until both the booking alert
                ' for this member and a time-table alert are open.
                While sw.ElapsedMilliseconds < 90000 AndAlso Not (Application.OpenForms.OfType(Of frmMemberReserveAlert)().Any(Function(f) f.txtMemberName.Text = strTag & " 마") AndAlso Application.OpenForms.OfType(Of frmTimeTableAlertAhead)().Any())
                    Dialogs.Pump(200)
                End While
                TryShot("alerts")
                Dim reserve As frmMemberReserveAlert = Application.OpenForms.OfType(Of frmMemberReserveAlert)().First(Function(f) f.txtMemberName.Text = strTag & " 마")
                ' The alert's date text begins with the booking's minute; anything after it is not
                ' checked.
                Assert.StartsWith(dtpAt.ToString("yyyy-MM-dd HH:mm"), reserve.txtReserveDate.Text)
                Assert.NotEmpty(Application.OpenForms.OfType(Of frmTimeTableAlertAhead)())
            End Using
        Finally
            VARS_RESERVE.VARS_RESERVE_POPUP_TF = False
            ' The grid goes back to 5 minutes and the time-table flag to False, fixed values and
            ' not whatever they held before.
            VARS_RESERVE.VARS_RESERVE_MINUTE_GAP = 5
            VARS.VARS_TIME_START_TF = False
            cfg.CONFIG_TIME_POPUP_AHEAD_TF = blnAheadWas
            cfg.CONFIG_SMS_ALERT_TF = blnSmsWas
            cfg.CONFIG_CID_USEDIV = ""
            cfg.CONFIG_CID_ID = ""
            cfg.CONFIG_CID_PW = ""
            ' Closes every alert of the three types still open, taken from a snapshot, so none
            ' stays open into later tests.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(a) TypeOf a Is frmMemberAlertSms OrElse TypeOf a Is frmMemberReserveAlert OrElse TypeOf a Is frmTimeTableAlertAhead).ToList()
                f.Close()
            Next
            ' main is Nothing only if the test failed before creating it.
            If main IsNot Nothing Then main.Dispose()
        End Try
    End Sub

    ' A member joined to a plan from the member's window (the plan tab's add button, the plan
    ' picked in the plan window) sees it in the member's plan list; another member doesn't.
    <Fact>
    Public Sub PlanPickedForMemberShowsInMemberPlans()
        Session.SignIn()
        Dim strTag As String = "RM" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            Dim intKeyA As Integer = fnAddMember(strTag & " 바", "01066607007")
            Dim intKeyB As Integer = fnAddMember(strTag & " 사", "01066608008")
            ans.Fill(GetType(frmPlanAdd)) = Sub(f)
                                                CType(f, frmPlanAdd).txtPlanTitle.Text = strTag & " 두피 상담"
                                                Dialogs.Click(CType(f, frmPlanAdd).btnOk)
                                            End Sub
            ' The plan is dated today at 23:00 and saved through the Fill handler while ShowDialog
            ' runs.
            Dim add As New frmPlanAdd(Today.AddHours(23))
            add.ShowDialog()
            add.Dispose()

            Dim host As New Form()
            host.Show()
            ' Opens the member's window, switches to its plan tab, waits for the load, and returns
            ' every cell text of the plan list. Only for member A is the plan added first.
            Dim fnPlans = Function(intKey As Integer) As List(Of String)
                              FUNC_MEMBER.fnMemberPopup(host, intKey)
                              Dialogs.Pump(1000)
                              ' The newest member window. Each call disposes its window before
                              ' returning, so Last finds the one just opened.
                              Dim info As frmMemberInfo = Application.OpenForms.OfType(Of frmMemberInfo)().Last()
                              Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
                              detail.TabControl1.SelectedTab = detail.tabMemberPlan
                              Dim sw As Stopwatch = Stopwatch.StartNew()
                              Do
                                  Dialogs.Pump(200)
                              Loop While detail.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
                              If intKey = intKeyA Then
                                  ' Set only for A. The plan window picks this run's plan by the
                                  ' title in its second column and clicks OK.
                                  ans.Fill(GetType(frmPlanAddMember)) = Sub(f)
                                                                            Dim pick As frmPlanAddMember = CType(f, frmPlanAddMember)
                                                                            ' Single throws if the title is listed twice or not
                                                                            ' at all.
                                                                            pick.lvPlan.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = strTag & " 두피 상담").Selected = True
                                                                            TryShot("planaddmember")
                                                                            Dialogs.Click(pick.btnOk)
                                                                        End Sub
                                  Dialogs.Click(detail.btnMemberPlanAdd)
                                  sw.Restart()
                                  Do
                                      Dialogs.Pump(200)
                                  Loop While (detail.BackgroundWorker1.IsBusy OrElse detail.lvMemberInfoPlan.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 10000
                                  TryShot("memberplans")
                              End If
                              ' Every cell of every row, so the title matches whichever column
                              ' holds it.
                              Dim lst As List(Of String) = detail.lvMemberInfoPlan.Items.Cast(Of ListViewItem)().SelectMany(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text)).ToList()
                              info.Dispose()
                              Return lst
                          End Function
            Assert.Contains(strTag & " 두피 상담", fnPlans(intKeyA))
            ' B was never joined to the plan, so it must not appear in B's list.
            Assert.DoesNotContain(strTag & " 두피 상담", fnPlans(intKeyB))
            host.Dispose()
        End Using
    End Sub
    ' The reservation screen's day list and hourly table, with bookings on the day and the
    ' days around it: the list holds the day's bookings only, the table a row per booked hour with
    ' its booked and cancelled counts (the one cancelled at 10:30 counts in the 10 o'clock row); a
    ' row is picked.
    <Fact>
    Public Sub ReserveScreenListsTheDayAndItsHours()
        Session.SignIn()
        Dim strTag As String = "RH" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Three days ahead, so the day before (slot -1) is still in the future.
        Dim dtpDay As Date = Today.AddDays(3)
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember(strTag & " 아", "01066609009")
            ' Each slot is {days from dtpDay, hour, minute}: 10:00, 10:30 and 14:00 on the day,
            ' 10:00 on the next day and 11:00 on the day before. Only the first three belong to
            ' the day.
            For Each slot As Integer() In {New Integer() {0, 10, 0}, New Integer() {0, 10, 30}, New Integer() {0, 14, 0}, New Integer() {1, 10, 0}, New Integer() {-1, 11, 0}}
                Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay.AddDays(slot(0)), slot(1), slot(2), slot(1), slot(2))
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
                frm.Dispose()
            Next
            Dim dtAll As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey))
            ' The 10:30 booking (10.5 h) is found among the member's rows and cancelled directly
            ' on the server.
            Dim intCancel As Integer = CInt(dtAll.Rows.Cast(Of DataRow)().Single(Function(r) CDate(r("ReserveDate")) = dtpDay.AddHours(10.5))("ReserveKey"))
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_RESERVE_UPDATE_CANCEL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ReserveKey", intCancel))

            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabToday
            WaitList(list)
            list.chkViewReserveCountTF.Checked = False
            ' Start and end are the same day, so the list should hold that day alone.
            list.dtpReserveDateToday.fnSetStartDate = dtpDay
            list.dtpReserveDateToday.fnSetEndDate = dtpDay
            WaitList(list)
            Dialogs.Click(list.btnReserveRefreshToday)
            WaitList(list)
            TryShot("today")
            ' The dates of the list's rows, sorted. The cancelled 10:30 still counts as one of the
            ' day's three.
            Dim days As List(Of Date) = list.lvReserveToday.Items.Cast(Of ListViewItem)().Select(Function(i) CDate(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("ReserveDate"))).OrderBy(Function(d) d).ToList()
            Assert.Equal({10.0, 10.5, 14.0}.Select(Function(h) dtpDay.AddHours(h)).ToList(), days)
            ' Rows whose Tag has no code row are skipped. Each of the others reads "hour: booked
            ' cancelled". The 10:00 and 10:30 bookings both fall in hour 10, so it reads "1건 1건";
            ' hour 14 has one booking and "-" for cancelled.
            Dim hours As List(Of String) = list.lvReserveTodaySum.Items.Cast(Of ListViewItem)().Where(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow() IsNot Nothing).Select(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow()("ReserveTime").ToString() & ": " & i.SubItems(1).Text & " " & i.SubItems(2).Text).ToList()
            Assert.Equal({"10: 1건 1건", "14: 1건 -"}, hours)
            ' A row picked names its booking (the pick read a column the list didn't answer).
            list.lvReserveToday.Items(0).Selected = True
            Dialogs.Pump(300)
            Assert.Equal(CInt(CType(list.lvReserveToday.Items(0).Tag, RiverControl.RcCode).fnCodeRow()("ReserveKey")), CInt(GetType(ucReserveList).GetField("intReserveKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(list)))
            host.Dispose()
        End Using
    End Sub

    ' The hourly panel of 예약 현황 counts a no-show (부도) under 예약 no more, as the list's 예약 count
    ' beside it doesn't.
    <Fact>
    Public Sub HourlyPanelLeavesANoShowOutOfItsBookings()
        Session.SignIn()
        ' A random day 4 to 3,003 days ahead, clear of the other tests' fixed days.
        Dim dtpDay As Date = Today.AddDays(4 + New Random().Next(0, 3000))
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember("RN" & Guid.NewGuid().ToString("N").Substring(0, 6) & " 부", "01066611011")
            ' Two bookings at 10:00 and 10:30. The 10:30 one is then marked as a no-show on the
            ' server.
            For Each intMinute As Integer In {0, 30}
                Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay, 10, intMinute, 10, intMinute)
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
                frm.Dispose()
            Next
            Dim dtAll As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey))
            Dim intNoShow As Integer = CInt(dtAll.Rows.Cast(Of DataRow)().Single(Function(r) CDate(r("ReserveDate")) = dtpDay.AddHours(10.5))("ReserveKey"))
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_RESERVE_UPDATE_NOSHOW", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ReserveKey", intNoShow))

            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabToday
            WaitList(list)
            list.dtpReserveDateToday.fnSetStartDate = dtpDay
            list.dtpReserveDateToday.fnSetEndDate = dtpDay
            Dialogs.Click(list.btnReserveRefreshToday)
            WaitList(list)
            Dim hours As List(Of String) = list.lvReserveTodaySum.Items.Cast(Of ListViewItem)().Where(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow() IsNot Nothing).Select(Function(i) CType(i.Tag, RiverControl.RcCode).fnCodeRow()("ReserveTime").ToString() & ": " & i.SubItems(1).Text & " " & i.SubItems(2).Text).ToList()
            ' Hour 10 counts only the 10:00 booking. The no-show is counted in neither column.
            Assert.Equal({"10: 1건 -"}, hours)
            host.Dispose()
        End Using
    End Sub

    ' A booking's request, memo and product text come back into the booking window when it
    ' is opened to edit (they came back as "0").
    <Fact>
    Public Sub EditedBookingKeepsItsTexts()
        Session.SignIn()
        Dim strTag As String = "RE" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember(strTag & " 자", "01066610010")
            ' Two days ahead, 11:00 to 12:00; the three text boxes are filled before saving.
            Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, Today.AddDays(2), 11, 0, 12, 0)
            frm.txtRequestMent.Text = "창가 자리 부탁드려요"
            frm.txtEtcMemo.Text = "첫 방문"
            frm.txtReserveProduct.Text = "커트 2만원"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            ' Rows(0) is this booking, the only one the new member has.
            Dim intReserveKey As Integer = CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey)).Rows(0)("ReserveKey"))
            ' A nonzero reserve key opens the window on the saved booking for editing.
            Dim edit As New frmMemberReserveAdd(intKey, intReserveKey, "", "", "", "")
            edit.Show()
            Dialogs.Pump(500)
            ' The three texts come back exactly as typed.
            Assert.Equal({"창가 자리 부탁드려요", "첫 방문", "커트 2만원"}, {edit.txtRequestMent.Text, edit.txtEtcMemo.Text, edit.txtReserveProduct.Text})
            edit.Dispose()
        End Using
    End Sub

    ' A plan added by double-clicking a day of the home calendar (its default add, a plan)
    ' is that day's plan, and the month's plans are that month's alone (a plan of the next month
    ' left out).
    <Fact>
    Public Sub PlanAddedOnHomeCalendarDayLandsThere()
        Session.SignIn()
        Dim strTag As String = "RC" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cfg = Global.RenriLia.My.MySettings.Default
        ' Restored in Finally, so the home screen's default is what it was before.
        Dim strDefaultWas As String = cfg.CONFIG_HOME_DEFAULT
        cfg.CONFIG_HOME_DEFAULT = "D"
        Try
            Using ans As New Answers()
                ' Day 20 of this month, or the 21st when today is the 20th, so the day is never
                ' today.
                Dim dtpDay As Date = New Date(Today.Year, Today.Month, If(Today.Day = 20, 21, 20))
                ' The same day number next month. The day is 20 or 21, so AddMonths keeps it in
                ' that month.
                Dim next1 As New frmPlanAdd(dtpDay.AddMonths(1))
                ans.Fill(GetType(frmPlanAdd)) = Sub(f)
                                                    ' Picks the title by form instance: the next-month
                                                    ' form gets " 다음 달", and any other frmPlanAdd (the
                                                    ' one the double-click opens) gets " 재료 입고".
                                                    CType(f, frmPlanAdd).txtPlanTitle.Text = strTag & If(f Is next1, " 다음 달", " 재료 입고")
                                                    Dialogs.Click(CType(f, frmPlanAdd).btnOk)
                                                End Sub
                next1.ShowDialog()
                next1.Dispose()
                Dim host As New Form With {.Width = 1300, .Height = 850}
                Dim home As New ucHome With {.Dock = DockStyle.Fill}
                host.Controls.Add(home)
                host.Show()
                ' A long pump, so the home screen and its calendar finish loading before the
                ' calendar is probed.
                Dialogs.Pump(2000)
                Dim cal As RiverSchedule.ScheduleControlBase = home.UcCalendar1.getCalendar
                ' The calendar's private SlotAt takes a point and a string and answers the date
                ' under that point, or Nothing.
                Dim slotAt As Reflection.MethodInfo = cal.GetType().GetMethod("SlotAt", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' Scans the calendar every 10 px and takes the first point whose slot falls on
                ' dtpDay. First throws if the day is not drawn.
                Dim pt As Drawing.Point = (From x In Enumerable.Range(1, cal.Width \ 10) From y In Enumerable.Range(1, cal.Height \ 10)
                                           Let p = New Drawing.Point(x * 10, y * 10), a = New Object() {p, ""}, d = slotAt.Invoke(cal, a)
                                           Where d IsNot Nothing AndAlso CDate(d).Date = dtpDay Select p).First()
                ' The double-click runs the calendar's default add on that day, opening the plan
                ' window the handler fills.
                Mouse(cal, "OnMouseDoubleClick", pt.X, pt.Y)
                Dialogs.Pump(2000)
                Dim dtPlans As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_USER_PLAN_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@Keyword", strTag))
                ' Exactly one plan with this title, dated dtpDay.
                Assert.Equal(dtpDay, CDate(dtPlans.Rows.Cast(Of DataRow)().Single(Function(r) r("PlanTitle").ToString() = strTag & " 재료 입고")("PlanDate")).Date)
                TryShot("homeplan")
                Dim month As List(Of String) = fnSubjects(home.UcCalendar1.getCalendar.Appointments)
                Assert.Contains(month, Function(a) a.Contains(strTag & " 재료 입고"))
                ' The next month's plan is stored but must not be among this month's appointments.
                Assert.DoesNotContain(month, Function(a) a.Contains(strTag & " 다음 달"))
                host.Dispose()
            End Using
        Finally
            cfg.CONFIG_HOME_DEFAULT = strDefaultWas
        End Try
    End Sub
    ' A weekly booking of four, its third edited with 모든 일정 (all four take the new memo
    ' and move an hour later, each on its own day), then removed with 모든 일정 (none is left).
    <Fact>
    Public Sub RepeatedBookingEditAndRemoveReachAllOfItsGroup()
        Session.SignIn()
        Dim strTag As String = "RG" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dtpDay As Date = Today.AddDays(60 + New Random().Next(0, 3000))
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember(strTag & " 마", "01066611011")
            ' Re-reads the member's bookings from the server, sorted by start.
            Dim fnSaved As Func(Of List(Of DataRow)) = Function() DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey)).Rows.Cast(Of DataRow)().OrderBy(Function(r) CDate(r("ReserveDate"))).ToList()
            ans.Fill(GetType(frmPlanLoopSet)) = Sub(f)
                                                    ' Only the end date is set here; the loop type is
                                                    ' left as the repeat window opens it.
                                                    CType(f, frmPlanLoopSet).dtpEndDate.Value = dtpDay.AddDays(21)
                                                    Dialogs.Click(CType(f, frmPlanLoopSet).btnOk)
                                                End Sub
            ' The edit option is answered with its all-bookings choice.
            ans.Fill(GetType(frmPlanLoopModifyOption)) = Sub(f) Dialogs.Click(CType(f, frmPlanLoopModifyOption).btnSelectAll)
            Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay, 15, 30, 16, 30)
            Dialogs.Click(frm.btnSaveLoop)
            Dialogs.Pump(300)
            frm.Dispose()
            ' The third of four, at day + 14.
            Dim third As DataRow = fnSaved()(2)
            Dim edit As New frmMemberReserveAdd(intKey, CInt(third("ReserveKey")), "", "", "", "")
            edit.Show()
            Dialogs.Pump(500)
            edit.txtEtcMemo.Text = strTag & " 창가"
            ' Only the hour is changed: the minute stays 30, so the start becomes 16:30.
            SelectCode(edit.lbReserveTimeHour, 16)
            Dialogs.Click(edit.btnOk)
            Dialogs.Pump(300)
            edit.Dispose()
            ' All four rows, on their own days 0, 7, 14 and 21, now start at 16:30 and carry the
            ' new memo.
            Assert.Equal({0, 7, 14, 21}.Select(Function(d) dtpDay.AddDays(d).AddHours(16.5).ToString("MM-dd HH:mm ") & strTag & " 창가").ToArray(),
                         fnSaved().Select(Function(r) CDate(r("ReserveDate")).ToString("MM-dd HH:mm ") & r("EtcMemo").ToString()).ToArray())
            ' Removing by the third's key and group key, with the all-bookings option still
            ' answered, must remove the whole group.
            Assert.True(FUNC_RESERVE.fnMemberReserveRemove(CInt(third("ReserveKey")), CInt(third("ReserveGroupKey"))))
            Assert.Empty(fnSaved())
        End Using
    End Sub
    ' 요청 예약 lists the requests made from outside (as the web booking page stores them,
    ' OutTF), not a booking made here; a non-member's request reads the non-member's display name
    ' and no gender (not 여).
    <Fact>
    Public Sub RequestListLeavesOutInHouseBookingsAndReadsTheNonMembersName()
        Session.SignIn()
        Dim strTag As String = "RQ" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dtpDay As Date = Today.AddDays(1)
        Using ans As New Answers()
            ' Sets the non-member display name, which the request list should show.
            Dim rename As New frmNonMemberModify()
            rename.Show()
            Dialogs.Pump(300)
            rename.txtNewName.Text = strTag & " 손님"
            Dialogs.Click(rename.btnOk)
            rename.Dispose()
            Dim intKey As Integer = fnAddMember(strTag & " 차", "01066612012")
            ' An ordinary booking at 10:00 made here, which the request list must leave out.
            Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay, 10, 0, 10, 0)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            ' Two requests inserted straight into the server, flagged OutTF: one for the member at
            ' 11:00 and one with member key -1 at 12:00.
            For Each request As Integer() In {New Integer() {intKey, 11}, New Integer() {-1, 12}}
                DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_RESERVE_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ReserveKey", 0),
                                           New SqlClient.SqlParameter("@MemberKey", request(0)), New SqlClient.SqlParameter("@ReserveStatus", "요청"), New SqlClient.SqlParameter("@OutTF", True),
                                           New SqlClient.SqlParameter("@ReserveDate", dtpDay.AddHours(request(1))), New SqlClient.SqlParameter("@ReserveEnd", dtpDay.AddHours(request(1))),
                                           New SqlClient.SqlParameter("@RequestMent", strTag))
            Next
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabOutReserve
            WaitList(list)
            ' Keeps only rows whose member key is this member or -1.
            Dim items As List(Of ListViewItem) = list.lvOutReserveList.Items.Cast(Of ListViewItem)().Where(Function(i) {intKey, -1}.Contains(CInt(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("MemberKey")))).ToList()
            ' Shows 11:00 with the member's name and 12:00 with the non-member display name set
            ' above. The name comes from the seventh column.
            Assert.Equal({"11:00 " & strTag & " 차", "12:00 " & strTag & " 손님"}, items.Select(Function(i) CDate(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("ReserveDate")).ToString("HH:mm ") & i.SubItems(6).Text).ToArray())
            ' The non-member's row has image index 0.
            Assert.Equal(0, items(1).ImageIndex)
            host.Dispose()
        End Using
    End Sub
    ' 예약 → 목록 보기 lists the bookings in order of their date, not as they were written
    ' (the next day's booking made first).
    <Fact>
    Public Sub ReserveListIsInOrderOfDate()
        Session.SignIn()
        Dim strTag As String = "RO" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dtpDay As Date = Today.AddDays(60 + New Random().Next(0, 3000))
        Using ans As New Answers()
            Dim intKey As Integer = fnAddMember(strTag & " 카", "01066613013")
            ' The next day's 14:00 is booked first and the day's 10:00 second, so list order
            ' cannot follow save order by chance.
            For Each slot As Integer() In {New Integer() {1, 14}, New Integer() {0, 10}}
                Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay.AddDays(slot(0)), slot(1), 0, slot(1), 0)
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
                frm.Dispose()
            Next
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabReserveList
            WaitList(list)
            list.dtpReserveDate2.fnSetStartDate = dtpDay
            list.dtpReserveDate2.fnSetEndDate = dtpDay.AddDays(1)
            ' The keyword narrows the list to this run's member.
            list.txtReserveKeyword.Text = strTag
            Dialogs.Click(list.btnReserveSearch)
            WaitList(list)
            ' Rows in date order: the day's 10:00 first, then the next day's 14:00.
            Assert.Equal({dtpDay.AddHours(10), dtpDay.AddDays(1).AddHours(14)}, list.lvReserveMemberList.Items.Cast(Of ListViewItem)().Select(Function(i) CDate(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("ReserveDate"))).ToArray())
            host.Dispose()
        End Using
    End Sub
    ' 예약 → 주간 현황 shows a blocked time (예약 불가, 구분 시간) of a week that holds no booking (it was
    ' loaded only for a week with one).
    <Fact>
    Public Sub WeekViewShowsABlockedTimeOfAWeekWithNoBooking()
        Session.SignIn()
        Dim strTag As String = "WB" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A random day 100 to 299 days ahead, in a week this test puts no booking in.
        Dim dtpDay As Date = Today.AddDays(100 + New Random().Next(0, 200))
        Using ans As New Answers()
            Dim frm As New frmReserveCloseAdd()
            frm.Show()
            Dialogs.Pump(300)
            ' A block from 12:00 to 13:00 on dtpDay, close type 2, with the tag as its memo.
            frm.dtpReserveDate.Value = dtpDay
            frm.dtpReserveTimeStart.Value = dtpDay.AddHours(12)
            frm.dtpReserveTimeEnd.Value = dtpDay.AddHours(13)
            frm.rsCloseType.fnSetValue = 2
            frm.txtEtcMemo.Text = strTag
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabWeek
            WaitList(list)
            ' Moves the week view to the week holding dtpDay.
            list.dtpWeekDate.fnSetStartDate = dtpDay
            WaitList(list)
            ' The week holds this block alone, shown as subject@start plus its memo.
            Assert.Equal({"예약 불가@" & dtpDay.AddHours(12).ToString("yyyy-MM-dd HH:mm") & " " & strTag}, list.dayWeek.Appointments.Cast(Of RiverSchedule.Data.Appointment)().Select(Function(a) a.Subject & "@" & a.DateStart.ToString("yyyy-MM-dd HH:mm") & " " & a.Contents).ToArray())
            host.Dispose()
        End Using
    End Sub

    ' Books the member through the booking window for an hour at each {days from today, hour}, then
    ' opens the member's 예약 현황 window.
    Private Shared Function fnStatusOfBookings(intKey As Integer, ParamArray bookings As Integer()()) As frmMemberReserveStatus
        ' Each booking is {days from today, hour} and lasts one hour. For example, {-1, 10} is
        ' yesterday 10:00 to 11:00.
        For Each booking As Integer() In bookings
            Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, Today.AddDays(booking(0)), booking(1), 0, booking(1) + 1, 0)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
        Next
        ' Opens the member's status window with no owner; the short pump lets it load.
        FUNC_RESERVE.fnMemberReserveStatus(Nothing, intKey)
        Dialogs.Pump(500)
        ' Single requires exactly one status window open, so tests must dispose theirs.
        Return Application.OpenForms.OfType(Of frmMemberReserveStatus)().Single()
    End Function

    ' A member's 예약 현황 window counts a booking whose time has passed as 완료, as the lists show it,
    ' and one still to come not (its 완료 read 0건: no booking is stored as 완료).
    <Fact>
    Public Sub MemberReserveStatusCountsAPassedBookingAsDone()
        Session.SignIn()
        Using ans As New Answers()
            ' Yesterday's booking has passed and tomorrow's has not, so the totals read two
            ' bookings and one done.
            Dim frmStatus As frmMemberReserveStatus = fnStatusOfBookings(fnAddMember("RS" & Guid.NewGuid().ToString("N").Substring(0, 6) & " 완", "01066617017"), {-1, 10}, {1, 10})
            Assert.Equal({"2건", "1건"}, {frmStatus.txtReserveCount.Text, frmStatus.txtReserveCom.Text})
            frmStatus.Dispose()
        End Using
    End Sub

    ' The same window's 시간대 table counts the member's bookings by their hour, with 예약 and 방문
    ' (the passed ones); it listed each booking as "시~시" with 0 and 0.
    <Fact>
    Public Sub MemberReserveStatusCountsBookingsByTimeBand()
        Session.SignIn()
        Using ans As New Answers()
            Dim frmStatus As frmMemberReserveStatus = fnStatusOfBookings(fnAddMember("RT" & Guid.NewGuid().ToString("N").Substring(0, 6) & " 시", "01066617018"), {-1, 10}, {1, 10}, {2, 14})
            ' Grouped by hour: the 10 o'clock band has two bookings, one passed, 1 of 2 giving
            ' 50%. The 14 o'clock band has one booking, none passed, 0%.
            Assert.Equal({"10시~11시 2 1 50%", "14시~15시 1 0 0%"}, frmStatus.lvAnaBookingTime.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray())
            frmStatus.Dispose()
        End Using
    End Sub
    ' 예약 → 주간 현황 → 출력 shows the week in a print preview whose print button (the first
    ' of its tool bar) prints it: the printed page holds its title, where the preview shows it.
    <Fact>
    Public Sub WeekPrintPrintsFromItsPreview()
        Session.SignIn()
        Using ans As New Answers()
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabWeek
            WaitList(list)
            ' The print preview is answered by clicking the first tool-bar button through
            ' ToolBar's protected OnButtonClick, then cancelled so the preview closes.
            ans.Fill(GetType(PrintPreviewDialog)) = Sub(f)
                                                        Dim bar As ToolBar = f.Controls.OfType(Of ToolBar)().Single()
                                                        GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                                                        f.DialogResult = DialogResult.Cancel
                                                    End Sub
            ' Taken before printing, so fnPrintedWords looks only at output made after this
            ' moment.
            Dim dtmPrint As Date = Now
            Dialogs.Click(list.btnWeekPrint)
            ' No other modal opened during the print.
            Assert.Empty(ans.Seen)
            ' The printed words near "주간", each with its coordinates. Value(1) is read below as
            ' the vertical position.
            Dim words As List(Of KeyValuePair(Of String, Double())) = KioskToolsTests.fnPrintedWords(dtmPrint, "주간")
            Assert.Equal({"주간", "예약현황"}, words.Select(Function(w) w.Key).ToArray())
            ' The title stands at the top margin (one inch, 72 pt), as the preview shows it, not under the schedule.
            Assert.InRange(words(0).Value(1), 72, 80)
            host.Dispose()
        End Using
    End Sub
    ' 회사일정 with 완료 일정 표시 unticked leaves a completed plan off its calendar.
    <Fact>
    Public Sub CompletedPlanLeavesTheCalendarWithItsBoxUnticked()
        Session.SignIn()
        Dim strTag As String = "CP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim community As New ucCommunityList("tabBizPlan") With {.Dock = DockStyle.Fill}
            host.Controls.Add(community)
            host.Show()
            Dialogs.Pump(1000)
            ans.Fill(GetType(frmPlanAdd)) = Sub(f)
                                                CType(f, frmPlanAdd).txtPlanTitle.Text = strTag & " 재고 조사"
                                                ' The plan is saved already complete.
                                                CType(f, frmPlanAdd).chkCompleteTF.Checked = True
                                                Dialogs.Click(CType(f, frmPlanAdd).btnOk)
                                            End Sub
            Dialogs.Click(community.btnPlanAdd)
            ' Waits for the calendar reload, for at most 10 seconds, then reports whether any
            ' appointment carries this run's tag.
            Dim fnShown As Func(Of Boolean) = Function()
                                                  Dim sw As Stopwatch = Stopwatch.StartNew()
                                                  Do
                                                      Dialogs.Pump(200)
                                                  Loop While community.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
                                                  Dialogs.Pump(300)
                                                  Return community.UcCalendar1.getCalendar.Appointments.Cast(Of RiverSchedule.Data.Appointment)().Any(Function(a) a.Subject.Contains(strTag))
                                              End Function
            Assert.True(fnShown())
            ' Unticking the box reloads the calendar; fnShown waits for that reload before
            ' checking.
            community.chkCompleteTF.Checked = False
            Assert.False(fnShown())
            host.Dispose()
        End Using
    End Sub
    ' With 종료 시간 사용 on, a weekly booking of four (10:00-11:00), its second edited to
    ' 12:00-13:00 with 향후 일정: each later booking starts at 12:00 and ends at 13:00 on its own day.
    <Fact>
    Public Sub RepeatedBookingEditOfLaterOnesMovesTheirEnds()
        Session.SignIn()
        Dim strTag As String = "RE" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dtpDay As Date = Today.AddDays(60 + New Random().Next(0, 3000))
        VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True
        Try
            Using ans As New Answers()
                Dim intKey As Integer = fnAddMember(strTag & " 바", "01066613013")
                ' The member's bookings from the server, sorted by start.
                Dim fnSaved As Func(Of List(Of DataRow)) = Function() DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey)).Rows.Cast(Of DataRow)().OrderBy(Function(r) CDate(r("ReserveDate"))).ToList()
                ans.Fill(GetType(frmPlanLoopSet)) = Sub(f)
                                                        CType(f, frmPlanLoopSet).dtpEndDate.Value = dtpDay.AddDays(21)
                                                        Dialogs.Click(CType(f, frmPlanLoopSet).btnOk)
                                                    End Sub
                ' The edit option is answered with its later-bookings choice.
                ans.Fill(GetType(frmPlanLoopModifyOption)) = Sub(f) Dialogs.Click(CType(f, frmPlanLoopModifyOption).btnSelectAfter)
                Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, dtpDay, 10, 0, 11, 0)
                Dialogs.Click(frm.btnSaveLoop)
                Dialogs.Pump(300)
                frm.Dispose()
                ' The second of four, at day + 7.
                Dim edit As New frmMemberReserveAdd(intKey, CInt(fnSaved()(1)("ReserveKey")), "", "", "", "")
                edit.Show()
                Dialogs.Pump(500)
                ' Start hour 12 and end hour 13, both minutes staying 0, so the edit is 12:00 to
                ' 13:00.
                SelectCode(edit.lbReserveTimeHour, 12)
                SelectCode(edit.lbReserveEndHour, 13)
                Dialogs.Click(edit.btnOk)
                Dialogs.Pump(300)
                edit.Dispose()
                ' Day 0 keeps 10:00 to 11:00. Days 7, 14 and 21 each start at 12:00 and end at
                ' 13:00 on their own day.
                Assert.Equal({0, 7, 14, 21}.Select(Function(d) dtpDay.AddDays(d).AddHours(If(d = 0, 10, 12)).ToString("MM-dd HH:mm ") & dtpDay.AddDays(d).AddHours(If(d = 0, 11, 13)).ToString("MM-dd HH:mm")).ToArray(),
                             fnSaved().Select(Function(r) CDate(r("ReserveDate")).ToString("MM-dd HH:mm ") & CDate(r("ReserveEnd")).ToString("MM-dd HH:mm")).ToArray())
            End Using
        Finally
            VARS_RESERVE.VARS_RESERVE_END_TIME_TF = False
        End Try
    End Sub

    ' A booking's product, picked in 상품 선택, reads back under its own name (the stand-in stored
    ' the row under a new number in ProductKey and answered no name), and an edit saves it once.
    <Fact>
    Public Sub BookedProductReadsBackByNameAfterAnEdit()
        Session.SignIn()
        Dim strTag As String = "RP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            HomeStatusTests.AddProduct(strTag & " 커트", 20000)
            Dim intKey As Integer = fnAddMember(strTag & " 사", "01066614014")
            ' Picks this run's product row, adds it to the buy list and clicks OK.
            ans.Fill(GetType(frmMemberReserveProductSelect)) = Sub(f)
                                                                   Dim frmProduct As frmMemberReserveProductSelect = CType(f, frmMemberReserveProductSelect)
                                                                   frmProduct.lvProduct.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strTag & " 커트")).Selected = True
                                                                   Dialogs.Click(frmProduct.btnProductAdd)
                                                                   Dialogs.Click(frmProduct.btnOk)
                                                               End Sub
            Dim frm As frmMemberReserveAdd = fnBookingForm(intKey, Today.AddDays(3), 15, 0, 16, 0)
            ' Opens the product window the handler fills; the booking is saved afterwards with OK.
            Dialogs.Click(frm.btnProductSelect)
            Dialogs.Pump(300)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            ' Rows(0) is this member's only booking.
            Dim intReserveKey As Integer = CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey)).Rows(0)("ReserveKey"))
            Dim edit As New frmMemberReserveAdd(intKey, intReserveKey, "", "", "", "")
            edit.Show()
            Dialogs.Pump(500)
            ' Saved again unchanged. The product must not be stored a second time.
            Dialogs.Click(edit.btnOk)
            Dialogs.Pump(300)
            edit.Dispose()
            Dim products As New frmMemberReserveProductSelect(intReserveKey)
            ' Fills the window's lists for this booking without showing it.
            products.update_reserve_product()
            ' The buy list, without its 합계 row, holds the product once, by its name.
            Assert.Equal({strTag & " 커트"}, products.lvBuyList.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).Where(Function(s) s <> "합계").ToArray())
            products.Dispose()
        End Using
    End Sub

    ' 예약 상품 선택's 합계 row sums the products picked for a saved booking (under Mono its rebuild
    ' skipped the line after the old 합계 row it removed, so the first product picked left it at 0).
    <Fact>
    Public Sub ProductPickedForABookingIsInItsTotal()
        Session.SignIn()
        Dim strTag As String = "RS" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ans As New Answers()
            HomeStatusTests.AddProduct(strTag & " 펌", 30000)
            Dim intKey As Integer = fnAddMember(strTag & " 아", "01066615015")
            Dim booking As frmMemberReserveAdd = fnBookingForm(intKey, Today.AddDays(4), 10, 0, 11, 0)
            Dialogs.Click(booking.btnOk)
            Dialogs.Pump(300)
            booking.Dispose()
            ' The product window opened on the booking just saved, by its key.
            Dim frm As New frmMemberReserveProductSelect(CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intKey)).Rows(0)("ReserveKey")))
            frm.Show()
            Dialogs.Pump(500)
            frm.lvProduct.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strTag & " 펌")).Selected = True
            Dialogs.Click(frm.btnProductAdd)
            Dialogs.Pump(200)
            ' The last row of the buy list is the 합계 row.
            Dim rowSum As ListViewItem = frm.lvBuyList.Items(frm.lvBuyList.Items.Count - 1)
            ' The total column reads the one product's price with a thousands separator: 30000
            ' becomes "30,000".
            Assert.Equal({"합계", "30,000"}, {rowSum.Text, rowSum.SubItems(frm.chPriceSum.Index).Text})
            frm.Dispose()
        End Using
    End Sub
    ' 예약 → 주간 현황 shows the blocks of time alone (예약 불가, 구분 시간), not a room's (구분 호실),
    ' which the room view shows in its room's column.
    <Fact>
    Public Sub WeekViewLeavesOutARoomsBlockedTime()
        Session.SignIn()
        Dim strTag As String = "RB" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dtpDay As Date = Today.AddDays(100 + New Random().Next(0, 200))
        ' A room made straight on the server; the lists are then reloaded so the block window's
        ' room combo includes it.
        DBCONN.fnGetExecProcScalar(0, "CS_USER_RESERVEROOM_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ReserveRoomKey", 0),
                                   New SqlClient.SqlParameter("@ReserveRoomName", strTag & " 룸"), New SqlClient.SqlParameter("@RoomPwd", ""))
        VARS_COMBO.fnInitDataSet()
        Using ans As New Answers()
            ' Two blocks at the same room and time: type 0 and type 2. Each memo is the tag plus
            ' its type number.
            For Each intType As Integer In {0, 2}
                Dim frm As New frmReserveCloseAdd()
                frm.Show()
                Dialogs.Pump(300)
                frm.dtpReserveDate.Value = dtpDay
                frm.dtpReserveTimeStart.Value = dtpDay.AddHours(12)
                frm.dtpReserveTimeEnd.Value = dtpDay.AddHours(13)
                frm.rsCloseType.fnSetValue = intType
                SelectText(frm.cboReserveRoom, strTag & " 룸")
                frm.txtEtcMemo.Text = strTag & " " & intType
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(200)
                frm.Dispose()
            Next
            ' The week shows its blocks where it holds a booking.
            Dim booking As frmMemberReserveAdd = fnBookingForm(fnAddMember(strTag & " 자", "01066616016"), dtpDay, 10, 0, 11, 0)
            Dialogs.Click(booking.btnOk)
            Dialogs.Pump(300)
            booking.Dispose()
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim list As New ucReserveList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            WaitList(list)
            list.TabControl1.SelectedTab = list.tabWeek
            WaitList(list)
            list.dtpWeekDate.fnSetStartDate = dtpDay
            WaitList(list)
            ' Among the week view's "예약 불가" entries only the type 2 block appears; the type 0 room
            ' block is left out.
            Assert.Equal({strTag & " 2"}, list.dayWeek.Appointments.Cast(Of RiverSchedule.Data.Appointment)().Where(Function(a) a.Subject = "예약 불가").Select(Function(a) a.Contents).ToArray())
            host.Dispose()
        End Using
    End Sub
End Class
