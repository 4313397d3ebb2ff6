' Messages: an SMS to two members from the message screen, read back from its sent list
' (its sender registered from the message settings, the send tab laid out as designed);
' an empty text refused; a saved message added and reused; an e-mail by real SMTP to a catcher on
' 127.0.0.1, named in the program's mail settings. A Kakao notification-talk template
' asked for from the message settings (its checks; the gateway, which can't be had, refuses it and
' nothing is stored); a link button set on the message box and sent with a friend talk.
' The automatic message kinds listed by group, one changed and kept for this account alone; the
' notification talks' kinds by group. {이름} filled per recipient, short by the program's
' byte count; an auto message's send time kept; a coupon's counts; a fax page in the FTP folder and
' its list; the blacklist's duplicate; the first-call message. A reserved SMS cancelled from the
' sent list (a sent one refused); the box's ad flag left off by a sender registered after 광고 was
' unticked.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Collection("Program")>
Public Class MessageTests
    Private ReadOnly fixture As ServerFixture
    Private ReadOnly strTag As String = "MS" & Guid.NewGuid().ToString("N").Substring(0, 6)

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Answers the program's modal windows as a user would: a window of a type given to When is
    ''' filled in by its action; any other is noted (type and texts) and answered Yes.
    ''' </summary>
    Private Class Answers
        Implements IDisposable
        Public ReadOnly Seen As New List(Of String)
        Private ReadOnly actions As New Dictionary(Of Type, Action(Of Form))
        Private ReadOnly handled As New Dictionary(Of Form, String)
        Private ReadOnly replies As New Dictionary(Of String, DialogResult)
        Private ReadOnly timer As New Timer With {.Interval = 50}

        Public Sub New()
            AddHandler timer.Tick, Sub()
                                                                  ' A window shown again, or with other texts (the program's one message box), is a new question.
                                       For Each f As Form In handled.Keys.Where(Function(x) Not x.Visible).ToList()
                                           handled.Remove(f)
                                       Next
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not f.Modal OrElse Not f.Visible Then Continue For
                                           Dim strSeen As String = f.GetType().Name & ": " & String.Join(" ", Texts(f))
                                           If handled.ContainsKey(f) AndAlso handled(f) = strSeen Then Continue For
                                           handled(f) = strSeen
                                           Seen.Add(strSeen)
                                           Dim strReply As String = replies.Keys.FirstOrDefault(Function(k) strSeen.Contains(k))
                                           If strReply IsNot Nothing Then
                                               f.DialogResult = replies(strReply)
                                           ElseIf actions.ContainsKey(f.GetType()) Then
                                               actions(f.GetType())(f)
                                           Else
                                               f.DialogResult = DialogResult.Yes
                                           End If
                                       Next
                                   End Sub
            timer.Start()
        End Sub

        Private Shared Function Texts(c As Control) As IEnumerable(Of String)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(x) If(TypeOf x Is Label, {x.Text}, Texts(x)))
        End Function

        Public Sub [When](Of T As Form)(act As Action(Of T))
            actions(GetType(T)) = Sub(f) act(DirectCast(f, T))
        End Sub

        ''' <summary>A question whose text holds strText is answered with result.</summary>
        Public Sub Reply(strText As String, result As DialogResult)
            replies(strText) = result
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class

    ' A one-message SMTP server on 127.0.0.1: takes what a client sends and keeps the DATA part.
    Private Class SmtpCatcher
        Public ReadOnly Port As Integer
        Public Mail As String = Nothing
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)

        Public Sub New()
            listener.Start()
            Port = CType(listener.LocalEndpoint, IPEndPoint).Port
            Dim th As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            th.Start()
        End Sub

        Private Sub Serve()
            Using client As TcpClient = listener.AcceptTcpClient()
                Dim stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Text.Encoding.UTF8)
                Dim writer As New StreamWriter(stream, Text.Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                writer.WriteLine("220 catcher")
                Do
                    Dim strLine As String = reader.ReadLine()
                    If strLine Is Nothing Then Exit Do
                    Select Case strLine.Split(" "c)(0).ToUpperInvariant()
                        Case "DATA"
                            writer.WriteLine("354 go on")
                            Dim sb As New Text.StringBuilder()
                            Do
                                Dim strData As String = reader.ReadLine()
                                If strData Is Nothing OrElse strData = "." Then Exit Do
                                sb.Append(strData).Append(vbLf)
                            Loop
                            Mail = sb.ToString()
                            writer.WriteLine("250 kept")
                        Case "QUIT"
                            writer.WriteLine("221 bye")
                            Exit Do
                        Case Else : writer.WriteLine("250 ok")
                    End Select
                Loop
            End Using
            listener.Stop()
        End Sub
    End Class

    Private Function AddMember(strName As String, strMobile As String, Optional strEmail As String = "") As Integer
        Dim frm As New frmMemberAddNew()
        frm.Show()
        Dialogs.Pump(300)
        frm.txtMemberName.Text = strName
        frm.txtMobile1.Text = strMobile
        frm.txtEmail.Text = strEmail
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Dim intKey As Integer = frm.fnGetMemberKey()
        frm.Dispose()
        Assert.True(intKey > 0, "member not added")
        Return intKey
    End Function

    Private Shared Sub WaitList(sms As ucSms)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
        Loop While sms.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 10000
        Dialogs.Pump(200)
    End Sub

    ' A sender number registered as a user registers one, from the message settings: their landline
    ' button, its add window filled in, its papers window left for later (the settings then list it
    ' and reload the numbers the screens offer). The plan's sender limit lets it in.
    Private Sub RegisterSender(answers As Answers, strSender As String, frmConfig As frmConfigMessage)
        ' Its OK is pressed once the answering tick is done, so that the message it shows is answered.
        answers.When(Of frmConfigSenderNumAdd)(Sub(f)
                                                   f.txtSenderName.Text = strTag
                                                   f.txtSenderNumber.Text = strSender
                                                   f.BeginInvoke(Sub() Dialogs.Click(f.btnOk))
                                               End Sub)
        answers.When(Of frmConfigSenderNumDocAdd)(Sub(f) f.DialogResult = DialogResult.Cancel)
        Dialogs.Click(frmConfig.btnSenderNumAdd)
        Dialogs.Pump(300)
        Assert.DoesNotContain(answers.Seen, Function(s) s.Contains("발신번호는 최대"))
        Assert.Contains(frmConfig.lvSenderNum.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strTag)
    End Sub

    ' The message screen as the main window shows it, on its send tab, with a sender number
    ' registered from the screen's own sender button (the message settings), which readies the
    ' message box and the send button.
    Private Function OpenMessages(answers As Answers, strSender As String) As ucSms
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        host.Controls.Add(sms)
        host.Show()
        Dialogs.Pump(500)
        WaitList(sms)
        sms.TabControl1.SelectedTab = sms.tabSmsSend
        WaitList(sms)
        answers.When(Of frmConfigMessage)(Sub(f) f.BeginInvoke(Sub()
                                                                   RegisterSender(answers, strSender, f)
                                                                   f.Close()
                                                               End Sub))
        Dialogs.Click(sms.btnSenderList)
        Dialogs.Pump(300)
        Assert.True(sms.btnSmsSend.Enabled, "the send button stays disabled")
        Return sms
    End Function

    Private Sub FindMembers(sms As ucSms)
        sms.txtSearchKeyword.Text = strTag
        Dialogs.Click(sms.btnKeywordSearch)
        WaitList(sms)
    End Sub

    ' The shop's Kakao channel as the program stores it once Kakao has registered it (the
    ' registration itself is Kakao's and can't be had here): the test's own call.
    Private Function StoreChannel() As String
        Dim strSenderKey As String = "sk" & strTag
        DBCONN.fnGetExecProcScalar(0, "CS_USER_KAKAO_INSERT",
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@YellowId", "ch" & strTag),
                                   New SqlClient.SqlParameter("@SenderKey", strSenderKey))
        Return strSenderKey
    End Function

    <Fact>
    Public Sub SmsToTwoMembersShowsInTheSentListWithTheirNames()
        Session.SignIn()
        Using answers As New Answers()
            AddMember(strTag & " 가", "01066601001")
            AddMember(strTag & " 나", "01066602002")
            Dim sms As ucSms = OpenMessages(answers, "0212345678")
            ' The send tab as designed: the message box above the count, receiver, sender, booking
            ' and option rows and the send button, none of them under it.
            For Each c As Control In {sms.txtMemberCount, sms.cboReceiver, sms.cboSender, sms.chkReserveTF, sms.chkAdverTF, sms.btnSmsSend}
                Assert.False(c.Bounds.IntersectsWith(sms.UcMsgBox1.Bounds), c.Name & " lies under the message box " & sms.UcMsgBox1.Bounds.ToString())
            Next
            FindMembers(sms)
            Assert.Equal(2, sms.lvSmsMember.Items.Count)
            For Each lvi As ListViewItem In sms.lvSmsMember.Items
                lvi.Checked = True
            Next

            ' No text: refused with the screen's own message, nothing handed on.
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("전송할 메시지 내용을 먼저 작성하여 주세요"))

            ' Not an advertisement: the notice is answered so; no recharge first (the balance is 0);
            ' the count question Yes. The text names each member ({이름}, the service's to fill) and
            ' is short (62 bytes as the program counts them, 2 a Hangul syllable; 85 in UTF-8).
            answers.Reply("충전하시겠습니까", DialogResult.No)
            answers.When(Of RiverControl.frmSmsNotice)(Sub(f) f.DialogResult = DialogResult.OK)
            sms.chkAdverTF.Checked = False
            ' A second sender registered from the screen's button after 광고 was unticked: the box
            ' keeps the ad flag off, so its count and class are those of the text as it goes out.
            answers.When(Of frmConfigMessage)(Sub(f) f.BeginInvoke(Sub()
                                                                       RegisterSender(answers, "0212345679", f)
                                                                       f.Close()
                                                                   End Sub))
            Dialogs.Click(sms.btnSenderList)
            Dialogs.Pump(300)
            Const strText As String = "님 내일은 정기 휴무입니다. 모레 다시 뵙겠습니다"
            sms.UcMsgBox1.txtContents.Text = strTag & " {이름}" & strText
            Assert.Equal("단문 (62/80)", sms.UcMsgBox1.txtSmsDiv.Text)
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(500)
            Assert.Contains(answers.Seen, Function(s) s.Contains("2명의 회원에게 메시지를 전송합니다"))
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsNotice"))
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsSendResult") AndAlso s.Contains("전송 성공 2"))

            ' The sent list, as it opens (all senders).
            sms.TabControl1.SelectedTab = sms.tabSmsList
            ' The list loads in the background; wait for it as a user would.
            Dim rows As List(Of ListViewItem)
            Dim swList As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
                rows = sms.lvSmsSmsList.Items.Cast(Of ListViewItem)().Where(Function(i) i.SubItems(5).Text.EndsWith(strText)).ToList()
            Loop While rows.Count < 2 AndAlso swList.ElapsedMilliseconds < 15000
            Assert.Equal({strTag & " 가", strTag & " 나"}, rows.Select(Function(i) i.SubItems(1).Text).OrderBy(Function(s) s).ToArray())
            ' Each holds the text with its member's name, sent as the short message the box showed.
            Assert.All(rows, Sub(i) Assert.Equal(strTag & " " & i.SubItems(1).Text & strText, i.SubItems(5).Text))
            Assert.Equal({"SMS|전송중", "SMS|전송중"}, rows.Select(Function(i) i.SubItems(3).Text & "|" & i.SubItems(4).Text).ToArray())

            ' The detail window, opened on one of them, shows that one.
            Dim strDetail As String = Nothing
            answers.When(Of frmSmsDetail)(Sub(f)
                                              strDetail = f.txtMemberName.Text & "|" & f.txtMessage.Text
                                              f.DialogResult = DialogResult.OK
                                          End Sub)
            rows.Single(Function(i) i.SubItems(1).Text = strTag & " 나").Selected = True
            Dialogs.Click(sms.btnSmsDetail)
            Assert.Equal(strTag & " 나|" & strTag & " " & strTag & " 나" & strText, strDetail)

            ' The message statistics of this month count the two by day and kind, and a long text of
            ' today as the LMS the sent list calls it, not an SMS of a month ago (both stored by the
            ' test's own call, as the send stores one).
            DBCONN.fnGetExecProcScalar(0, "CS_SMS_SEND",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@Phone", "01066601001"),
                                       New SqlClient.SqlParameter("@Message", "지난달"),
                                       New SqlClient.SqlParameter("@SendDiv", "S"),
                                       New SqlClient.SqlParameter("@SendDate", Now.AddMonths(-1)))
            DBCONN.fnGetExecProcScalar(0, "CS_SMS_SEND",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@Phone", "01066601001"),
                                       New SqlClient.SqlParameter("@Message", strText & strText),
                                       New SqlClient.SqlParameter("@SendDiv", "M"),
                                       New SqlClient.SqlParameter("@MmsFile", ""),
                                       New SqlClient.SqlParameter("@SendDate", Now))
            sms.TabControl1.SelectedTab = sms.tabMsgStatus
            Dim stats As List(Of String)
            swList.Restart()
            Do
                WaitList(sms)
                stats = sms.lvSmsMsgStatus.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", {0, 1, 2, 3, 7}.Select(Function(n) i.SubItems(n).Text))).ToList()
            Loop While stats.Count = 0 AndAlso swList.ElapsedMilliseconds < 15000
            Assert.Equal({Now.Day & "일|2|1|0|3"}, stats)
            sms.ParentForm.Dispose()
        End Using
    End Sub
    ' A reserved SMS (예약 전송 ticked: the send time the pickers hold, tomorrow) is cancelled from
    ' the sent list, which then reads it as settled (실패, no longer 예약); one already sent, and the
    ' cancelled one again, are refused.
    <Fact>
    Public Sub ReservedSmsIsCancelledFromTheSentListAndASentOneIsNot()
        Session.SignIn()
        Using answers As New Answers()
            AddMember(strTag & " 예약", "01066609009")
            Dim sms As ucSms = OpenMessages(answers, "0812345678")
            FindMembers(sms)
            sms.lvSmsMember.Items(0).Checked = True
            answers.Reply("충전하시겠습니까", DialogResult.No)
            sms.chkAdverTF.Checked = False
            sms.chkReserveTF.Checked = True
            sms.UcMsgBox1.txtContents.Text = strTag & " 예약 문자"
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(500)
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsSendResult") AndAlso s.Contains("전송 성공 1"))
            ' One sent a minute ago, stored by the test's own call as the send stores one.
            DBCONN.fnGetExecProcScalar(0, "CS_SMS_SEND",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@Phone", "01066609009"),
                                       New SqlClient.SqlParameter("@Message", strTag & " 보낸 문자"),
                                       New SqlClient.SqlParameter("@SendDiv", "S"),
                                       New SqlClient.SqlParameter("@SendDate", Now.AddMinutes(-1)))

            sms.TabControl1.SelectedTab = sms.tabSmsList
            Dim fnRow = Function(strText As String) sms.lvSmsSmsList.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(5).Text = strTag & strText)
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
            Loop While (fnRow(" 예약 문자") Is Nothing OrElse fnRow(" 보낸 문자") Is Nothing) AndAlso sw.ElapsedMilliseconds < 15000
            Assert.Equal("예약", fnRow(" 예약 문자").Text)

            ' Both selected: the reserved one alone is cancelled.
            fnRow(" 예약 문자").Selected = True
            fnRow(" 보낸 문자").Selected = True
            Dialogs.Click(sms.btnSmsCancel)
            Assert.Contains(answers.Seen, Function(s) s.Contains("1건의 예약 문자가 취소되었습니다"))
            sw.Restart()
            Do
                WaitList(sms)
            Loop While fnRow(" 예약 문자")?.SubItems(4).Text <> "실패" AndAlso sw.ElapsedMilliseconds < 15000
            Assert.Equal("실패", fnRow(" 예약 문자").SubItems(4).Text)
            Assert.NotEqual("예약", fnRow(" 예약 문자").Text)

            ' Again: neither can be cancelled.
            fnRow(" 예약 문자").Selected = True
            fnRow(" 보낸 문자").Selected = True
            Dialogs.Click(sms.btnSmsCancel)
            Assert.Contains(answers.Seen, Function(s) s.Contains("취소할 수 있는 문자가 없습니다"))
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' The talk list's cancel: of a talk reserved for ten minutes on and one sent a minute ago (both
    ' stored by the test's own calls as the send stores them), the reserved one alone is cancelled.
    <Fact>
    Public Sub ReservedTalkIsCancelledFromTheTalkList()
        Session.SignIn()
        Using answers As New Answers()
            StoreChannel()
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            For Each dtmSend As Date In {Now.AddMinutes(10), Now.AddMinutes(-1)}
                DBCONN.fnGetExecProcScalar(0, "CS_TALK_SEND",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Phone", "01066609010"),
                                           New SqlClient.SqlParameter("@Message", strTag & " 톡"),
                                           New SqlClient.SqlParameter("@SendDate", dtmSend))
            Next
            Dim host As New Form With {.Width = 1400, .Height = 900}
            Dim sms As New ucSms With {.Dock = DockStyle.Fill}
            host.Controls.Add(sms)
            host.Show()
            Dialogs.Pump(500)
            sms.TabControl1.SelectedTab = sms.tabTalk
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
            Loop While sms.lvSmsTalkList.Items.Count < 2 AndAlso sw.ElapsedMilliseconds < 15000
            sms.lvSmsTalkList.Items.Cast(Of ListViewItem)().ToList().ForEach(Sub(i) i.Selected = True)
            Dialogs.Click(sms.btnTalkCancel)
            Assert.Contains(answers.Seen, Function(s) s.Contains("1건의 예약 건이 취소되었습니다"))
            host.Dispose()
        End Using
    End Sub

    ' The automatic messages' kinds are the service's list (data/VITAMIN_AUTOSMS), each
    ' shown with the account's own setting of it.
    <Fact>
    Public Sub AutoMessageKindsAreListedByGroupAndAKindChangedIsKept()
        Session.SignIn()
        ' Another account's setting of the fourth kind, which this account's list must not show.
        DBCONN.fnGetExecProcScalar(0, "CS_USER_AUTOSMS_INSERT",
                                   New SqlClient.SqlParameter("@UserKey", ServerFixture.UserKey + 100),
                                   New SqlClient.SqlParameter("@SmsType", 4),
                                   New SqlClient.SqlParameter("@UseTF", True),
                                   New SqlClient.SqlParameter("@SmsMessage", "다른 매장"))
        Using answers As New Answers()
            Dim frm As New frmConfigMessage("D")
            frm.Show()
            Dialogs.Pump(500)
            RegisterSender(answers, "0412345678", frm)
            frm.lvConfig.Items.Cast(Of ListViewItem)().Single(Function(i) CStr(i.Tag) = "G").Selected = True
            Dialogs.Pump(300)
            Dim fnRows = Function() frm.lvAutoSms.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(3).Text).ToArray()
            Assert.Equal({"분류", "분류 1", "분류 2"}, frm.cboSmsMsgGroup.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray())
            Assert.Equal(6, frm.lvAutoSms.Items.Count)
            ' The second group: its three kinds alone, none in use yet.
            frm.cboSmsMsgGroup.SelectedIndex = 2
            Dialogs.Pump(200)
            Assert.Equal({"문자 알림 4|미사용", "문자 알림 5|미사용", "문자 알림 6|미사용"}, fnRows())

            ' The fourth kind put in use with the registered number and a text of the test's own.
            Dim strText As String = strTag & " {이름}님 감사합니다"
            answers.When(Of frmConfigAutoSmsEdit)(Sub(f)
                                                      f.chkUseTF.Checked = True
                                                      RiverControl.RcCode.fnSetComboValue(f.cboSender, "0412345678", "SenderNumber")
                                                      f.txtSmsMessage.Text = strText
                                                      RiverControl.RcCode.fnSetComboValue(f.cboSendTime, "11", "")
                                                      f.BeginInvoke(Sub() Dialogs.Click(f.btnOk))
                                                  End Sub)
            frm.lvAutoSms.Items(0).Selected = True
            Dialogs.Click(frm.btnAutoSmsModify)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("자동 발송 문자 설정이 변경되었습니다"))
            ' In use, with a number the service hasn't verified yet (its papers are for later).
            Assert.Equal({"문자 알림 4|발신번호오류", "문자 알림 5|미사용", "문자 알림 6|미사용"}, fnRows())
            Assert.Equal("041-234-5678", frm.lvAutoSms.Items(0).SubItems(2).Text)

            ' Opened again, the kind shows what was kept, its send time too.
            Dim strKept As String = Nothing
            answers.When(Of frmConfigAutoSmsEdit)(Sub(f)
                                                      strKept = f.chkUseTF.Checked & "|" & f.txtSmsMessage.Text & "|" & f.cboSendTime.Text
                                                      f.DialogResult = DialogResult.Cancel
                                                  End Sub)
            frm.lvAutoSms.Items(0).Selected = True
            Dialogs.Click(frm.btnAutoSmsModify)
            Assert.Equal("True|" & strText & "|오전 11시", strKept)

            ' The notification talks' kinds (data/VITAMIN_AUTOTALK) by group the same way.
            frm.lvConfig.Items.Cast(Of ListViewItem)().Single(Function(i) CStr(i.Tag) = "H").Selected = True
            Dialogs.Pump(300)
            frm.cboTalkMsgGroup.SelectedIndex = 2
            Dialogs.Pump(200)
            Assert.Equal({"카카오톡 알림 3|미사용", "카카오톡 알림 4|미사용"}, frm.lvTalk.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(2).Text).ToArray())
            frm.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub SavedMessageIsReusedInTheMessageBox()
        Session.SignIn()
        Using answers As New Answers()
            Dim sms As ucSms = OpenMessages(answers, "0312345678")
            Dim strText As String = strTag & " 이번 주 예약 안내"
            ' The add window refuses an empty message with its own words, then saves the one typed.
            answers.When(Of frmConfigSavedMessageAdd)(Sub(f) f.BeginInvoke(Sub()
                                                                               Dialogs.Click(f.btnOk)
                                                                               f.txtContents.Text = strText
                                                                               Dialogs.Click(f.btnOk)
                                                                           End Sub))
            ' In the list: add one, pick it, take it.
            answers.When(Of frmSavedMessageList)(Sub(f) f.BeginInvoke(Sub()
                                                                          Dialogs.Click(f.btnMessageAdd)
                                                                          Dim li As ListViewItem = f.lvMessage.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = strText)
                                                                          If li IsNot Nothing Then li.Selected = True
                                                                          Dialogs.Click(f.btnOk)
                                                                      End Sub))
            Dialogs.Click(sms.btnSavedMessage)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("메시지를 입력하여 주세요"))
            Assert.Contains(answers.Seen, Function(s) s.Contains("새 메시지가 등록되었습니다"))
            Assert.Equal(strText, sms.UcMsgBox1.txtContents.Text)
            sms.ParentForm.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub EmailToAMemberReachesTheSmtpServerTheSettingsName()
        Session.SignIn()
        Dim catcher As New SmtpCatcher()
        Using answers As New Answers()
            ' The mail settings, typed by hand on their page, then read at the next sign-in.
            Dim frmService As New frmConfigService("E")
            frmService.Show()
            Dialogs.Pump(500)
            frmService.cboEmailServer.SelectedIndex = frmService.cboEmailServer.Items.Count - 1
            frmService.txtSmtpServer.Text = "127.0.0.1"
            frmService.txtSmtpPort.Text = catcher.Port.ToString()
            frmService.chkSmtpSslTF.Checked = False
            frmService.txtEmailId.Text = "shop@example.com"
            frmService.txtEmailPwd.Text = "pw" & strTag
            frmService.txtEmailSender.Text = "shop@example.com"
            Dialogs.Click(frmService.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
            frmService.Dispose()
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            Assert.Equal("127.0.0.1", VARS.VARS_EMAIL_SERVER)

            Dim strMail As String = strTag & "mail@example.com"
            AddMember(strTag & " 메일", "01066603003", strMail)
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
            host.Controls.Add(list)
            host.Show()
            Dialogs.Pump(500)
            ' Searched once the list's first load is done (a search clicked during it isn't run).
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Pump(200)
            Loop While list.BackgroundWorker1.IsBusy AndAlso sw.ElapsedMilliseconds < 15000
            list.txtMemberSearchAll.Text = strTag & " 메일"
            Dialogs.Click(list.btnMemberSearchAll)
            sw.Restart()
            Do
                Dialogs.Pump(200)
            Loop While (list.BackgroundWorker1.IsBusy OrElse list.lvMemberListAll.Items.Count = 0) AndAlso sw.ElapsedMilliseconds < 15000
            list.lvMemberListAll.Items(0).Selected = True
            Dialogs.Pump(200)
            ' No title: refused with the window's own words; then sent without the SMS notice.
            answers.When(Of frmEmailSend)(Sub(f) f.BeginInvoke(Sub()
                                                                   f.txtContents.Text = strTag & " 다음 주 휴무입니다"
                                                                   Dialogs.Click(f.btnOk)
                                                                   f.txtEmailTitle.Text = strTag & " 안내"
                                                                   f.chkSmsSendTF.Checked = False
                                                                   Dialogs.Click(f.btnOk)
                                                               End Sub))
            Dialogs.Click(list.btnEmailSend)
            Dialogs.Pump(500)
            Assert.Contains(answers.Seen, Function(s) s.Contains("메일 제목을 작성하여 주세요"))
            Assert.Contains(answers.Seen, Function(s) s.Contains("1건의 메일 전송이 완료되었습니다"))
            ' The catcher holds the member's mail: addressed to the member, the text in its body.
            Dim strHead As String = catcher.Mail.Substring(0, catcher.Mail.IndexOf(vbLf & vbLf))
            Dim strBody As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(catcher.Mail.Substring(strHead.Length).Trim()))
            Assert.Contains("<" & strMail & ">", strHead)
            Assert.Contains(strTag & " 다음 주 휴무입니다", strBody)
            host.Dispose()

            ' The message screen's e-mail tab lists it as sent, under the member's name.
            Dim hostSms As New Form With {.Width = 1400, .Height = 900}
            Dim sms As New ucSms With {.Dock = DockStyle.Fill}
            hostSms.Controls.Add(sms)
            hostSms.Show()
            ' A tab chosen while the screen still loads isn't loaded (the screen drops it, as
            ' written): choose it again as a user would until it shows.
            Dim row As ListViewItem
            Dim swTab As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
                sms.TabControl1.SelectedTab = sms.tabSmsSend
                WaitList(sms)
                sms.TabControl1.SelectedTab = sms.tabEmailList
                WaitList(sms)
                row = sms.lvSmsEmailList.Items.Cast(Of ListViewItem)().SingleOrDefault(Function(i) i.SubItems(5).Text = strTag & " 안내")
            Loop While row Is Nothing AndAlso swTab.ElapsedMilliseconds < 30000
            Assert.NotNull(row)
            Assert.Equal({strTag & " 메일", strMail, "성공"}, {row.SubItems(2).Text, row.SubItems(3).Text, row.SubItems(4).Text})
            hostSms.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TalkTemplateAddChecksItsInputsAndStoresNothingTheGatewayRefuses()
        Session.SignIn()
        Using answers As New Answers()
            StoreChannel()
            ' The plan's template option (the plan stand-in grants none): the test's own call.
            VARS_USEPLAN.VARS_PRICE_TALK_TEMPLATE_TF = True
            Dim frmConfig As New frmConfigMessage("D")
            frmConfig.Show()
            Dialogs.Pump(500)
            frmConfig.lvConfig.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "카카오톡 템플릿").Selected = True
            Dialogs.Pump(300)
            Assert.True(frmConfig.pnlTalkTemplateAddTF.Enabled)

            ' The gateway doesn't know the channel (none can be had): the settings say so.
            Dialogs.Click(frmConfig.btnTemplateAdd)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("카카오채널이 차단 또는 삭제되었습니다"))

            ' The channel in service, as the gateway would answer: the window's own checks in
            ' turn, then the request, which the gateway refuses.
            GetType(frmConfigMessage).GetField("blnKakaoSenderStatus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(frmConfig, True)
            Dim strName As String = strTag & " 예약 확인"
            Dim result As DialogResult = DialogResult.None
            answers.When(Of frmConfigTalkTemplateAdd)(Sub(f) f.BeginInvoke(Sub()
                                                                                Dialogs.Click(f.btnOk)
                                                                                f.txtTempName.Text = strName
                                                                                Dialogs.Click(f.btnOk)
                                                                                f.txtTempMessage.Text = String.Concat(Enumerable.Repeat("{이름}", 30))
                                                                                Dialogs.Click(f.btnOk)
                                                                                f.txtTempMessage.Text = "#{이름}님 #{일시} 예약이 확인되었습니다."
                                                                                f.chkButtonTF.Checked = True
                                                                                f.txtButtonName.Text = "예"
                                                                                Dialogs.Click(f.btnOk)
                                                                                f.txtButtonName.Text = "예약 보기"
                                                                                Dialogs.Click(f.btnOk)
                                                                                f.txtButtonLink.Text = "https://shop.example/r"
                                                                                Dialogs.Click(f.btnOk)
                                                                                result = f.DialogResult
                                                                                Dialogs.Click(f.btnCancel)
                                                                            End Sub))
            Dialogs.Click(frmConfig.btnTemplateAdd)
            Dialogs.Pump(300)
            For Each strText As String In {"템플릿 이름을 입력하여 주세요", "템플릿 내용을 입력하여 주세요", "너무 많은 변수를 입력하였습니다",
                                          "버튼 이름을 2자 이상으로 입력하여 주세요", "버튼 클릭시 연결된 주소를 입력하여 주세요",
                                          "알림톡 템플릿을 등록하시겠습니까", "템플릿을 등록할 수 없습니다"}
                Assert.Contains(answers.Seen, Function(s) s.Contains(strText))
            Next
            Assert.DoesNotContain(answers.Seen, Function(s) s.Contains("템플릿 등록 신청이 완료되었습니다"))
            Assert.NotEqual(DialogResult.OK, result)

            ' Nothing stored: the template list, loaded again, holds no such template.
            frmConfig.lvConfig.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "카카오톡 관리").Selected = True
            frmConfig.lvConfig.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "카카오톡 템플릿").Selected = True
            Dialogs.Pump(300)
            Assert.DoesNotContain(frmConfig.lvKakaoTemplate.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strName)
            frmConfig.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub KakaoLinkButtonShowsInTheBoxAndGoesOutWithTheTalk()
        Session.SignIn()
        Using answers As New Answers()
            StoreChannel()
            ' The program reads the channel when the shop signs in.
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            Assert.Equal("sk" & strTag, VARS.VARS_KAKAO_SENDER_KEY)
            AddMember(strTag & " 톡", "01066604004")
            Dim sms As ucSms = OpenMessages(answers, "0512345678")
            FindMembers(sms)
            Assert.Equal(1, sms.lvSmsMember.Items.Count)
            sms.lvSmsMember.Items(0).Checked = True

            ' The talk side of the box's switch, then its button: a name with no address is
            ' refused by the button window; with both, the box shows the button.
            Dim box As ucMsgBox = sms.UcMsgBox1
            box.rsMessageDiv.Checked = False
            Dialogs.Pump(200)
            Assert.True(box.btnAttachLinkButton.Enabled)
            answers.When(Of frmKakaoButtonSet)(Sub(f) f.BeginInvoke(Sub()
                                                                        f.txtButtonName.Text = "예약하기"
                                                                        Dialogs.Click(f.btnOk)
                                                                        f.txtButtonUrl.Text = "https://shop.example/book"
                                                                        Dialogs.Click(f.btnOk)
                                                                    End Sub))
            Dialogs.Click(box.btnAttachLinkButton)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("연결 주소를 입력하여 주세요"))
            Assert.True(box.pnlKakaoButton.Visible)
            Assert.Equal("예약하기", box.txtKaKaoButton.Text)
            Assert.Equal("해제", box.btnAttachLinkButton.Text)

            ' Sent as a friend talk (the Kakao notice answered Yes; no recharge first), not as an
            ' advertisement, which the screen refuses from 21:00 to 08:00.
            answers.Reply("충전하시겠습니까", DialogResult.No)
            sms.chkAdverTF.Checked = False
            box.txtContents.Text = strTag & " 예약 링크입니다"
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(500)
            Assert.Contains(answers.Seen, Function(s) s.Contains("카카오 친구로 추가하지 않은 경우"))
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsSendResult") AndAlso s.Contains("전송 성공 1"))

            ' The talk list holds it, with the button the box handed on.
            sms.TabControl1.SelectedTab = sms.tabTalk
            Dim row As ListViewItem = Nothing
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
                row = sms.lvSmsTalkList.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("Message").ToString() = strTag & " 예약 링크입니다")
                If row Is Nothing Then
                    sms.TabControl1.SelectedTab = sms.tabSmsSend
                    WaitList(sms)
                    sms.TabControl1.SelectedTab = sms.tabTalk
                End If
            Loop While row Is Nothing AndAlso sw.ElapsedMilliseconds < 30000
            Assert.NotNull(row)
            Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(row.Tag)
            Assert.Equal({"예약하기", "https://shop.example/book"}, {rc.fnCodeRow("ButtonName").ToString(), rc.fnCodeRow("ButtonUrl").ToString()})

            ' The attach button, now 해제, takes the button off again.
            sms.TabControl1.SelectedTab = sms.tabSmsSend
            WaitList(sms)
            Dialogs.Click(box.btnAttachLinkButton)
            Assert.False(box.pnlKakaoButton.Visible)
            Assert.Equal("버튼", box.btnAttachLinkButton.Text)
            Assert.Equal("", box.fnGetKakaoButtonName())
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' The box's switch turned to talk with no channel: the settings it offers register one, and
    ' the box then stands in talk mode, its talk buttons enabled.
    <Fact>
    Public Sub TalkChannelRegisteredFromTheBoxLeavesItInTalkMode()
        Session.SignIn()
        Using answers As New Answers()
            Dim sms As ucSms = OpenMessages(answers, "0712345678")
            Assert.Equal("", VARS.VARS_KAKAO_SENDER_KEY)
            ' The channel registered through the settings' 추가 (Kakao's registration can't be had
            ' here: the test's own call stores the channel and closes the registration with OK).
            answers.When(Of frmConfigSenderYellowIdAdd)(Sub(f) f.BeginInvoke(Sub() f.DialogResult = DialogResult.OK))
            answers.When(Of frmConfigMessage)(Sub(f) f.BeginInvoke(Sub()
                                                                       StoreChannel()
                                                                       Dialogs.Click(f.btnSenderIdAdd)
                                                                       f.Close()
                                                                   End Sub))
            Dim box As ucMsgBox = sms.UcMsgBox1
            box.rsMessageDiv.Checked = False
            Dialogs.Pump(500)
            Assert.Contains(answers.Seen, Function(s) s.Contains("카카오톡채널 아이디를 먼저 등록"))
            Assert.False(box.rsMessageDiv.Checked)
            Assert.True(box.btnAttachLinkButton.Enabled AndAlso box.btnKakaoTemplateSelect.Enabled AndAlso box.btnKakaoEmoticon.Enabled)
            Assert.Equal(Drawing.Color.FromArgb(186, 206, 224), box.pnlContents.BackColor)
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' A coupon from the message screen's coupon tab to two members: its message counts
    ' the two sends, and the coupon list the numbers given (인원) and used (사용).
    <Fact>
    Public Sub CouponToTwoMembersIsCountedInItsMessageAndTheList()
        Session.SignIn()
        Using answers As New Answers()
            Dim intKeys As Integer() = {AddMember(strTag & " 가", "01066605005"), AddMember(strTag & " 나", "01066606006")}
            Dim sms As ucSms = OpenMessages(answers, "0612345678")
            answers.When(Of frmCouponAdd)(Sub(f) f.BeginInvoke(Sub()
                                                                   f.txtCouponTitle.Text = strTag & " 쿠폰"
                                                                   f.rdoSaleType.Checked = False
                                                                   f.txtSalePrice.SetMoneyValue = 2000
                                                                   Dialogs.Click(f.btnOk)
                                                               End Sub))
            answers.When(Of frmCouponMemberAdd)(Sub(f) f.BeginInvoke(Sub()
                                                                         For Each i As ListViewItem In f.lvMember.Items
                                                                             i.Checked = intKeys.Contains(CInt(RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("MemberKey")))
                                                                         Next
                                                                         Dialogs.Click(f.btnOk)
                                                                     End Sub))
            answers.When(Of frmCouponSmsSend)(Sub(f) f.BeginInvoke(Sub() Dialogs.Click(f.btnOk)))
            sms.TabControl1.SelectedTab = sms.tabCoupon
            WaitList(sms)
            Dialogs.Click(sms.btnCouponAdd)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("2건의 할인쿠폰 전송이 완료되었습니다"))
            Dim row As ListViewItem = Nothing
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
                row = sms.lvSmsCoupon.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(1).Text = strTag & " 쿠폰")
            Loop While row Is Nothing AndAlso sw.ElapsedMilliseconds < 15000
            Assert.Equal({"2", "0"}, {row.SubItems(2).Text, row.SubItems(3).Text})
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' A printed page faxed (the fax window as a member's printout opens it, with the file):
    ' the page lands inside the FTP folder, where the fax list's attachment (TR_DOCNAME, under the
    ' fax set's base) names it; reserved for tomorrow, the list shows it in progress, and cancelled
    ' once cancelled.
    <Fact>
    Public Sub FaxPageLandsInTheFtpFolderAndTheListShowsAndCancelsIt()
        Session.SignIn()
        Using ftp As New OnlineCommunityTests.LocalFtp(), answers As New Answers()
            ' The fax set is the same server (as start.sh's two sets are).
            VARS_FTP.FtpHostnameFax = VARS_FTP.FtpHostname
            VARS_FTP.FtpPortFax = VARS_FTP.FtpPort
            Dim strPage As String = Path.Combine(ftp.Root, "page.png")
            Using bmp As New Drawing.Bitmap(40, 20)
                bmp.Save(strPage)
            End Using
            Dim sms As ucSms = OpenMessages(answers, "0712345678")
            Dim frm As New frmFaxSend(0, strTag & " 팩스", "", "0212349999", strTag & " 견적서", strPage)
            frm.Show()
            Dialogs.Pump(300)
            frm.chkReserveTF.Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("팩스 전송이 완료되었습니다"))
            frm.Dispose()

            sms.dtpFaxFade.fnSetEndDate = Today.AddDays(1)
            ' (The date's change loads the open list: the fax tab's own load waits for it.)
            WaitList(sms)
            sms.TabControl1.SelectedTab = sms.tabFaxList
            Dim fnRow = Function() sms.lvSmsFaxList.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(4).Text = strTag & " 견적서")
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
            Loop While fnRow() Is Nothing AndAlso sw.ElapsedMilliseconds < 15000
            Dim strDoc As String = RiverControl.RcCode.fnCtype(fnRow().Tag).fnCode("TR_DOCNAME").ToString()
            Assert.True(File.Exists(Path.Combine(ftp.Root, "ftp", VARS_FTP.FtpWorkDirFax & strDoc)), strDoc)
            Assert.Equal("전송중", fnRow().SubItems(5).Text)

            fnRow().Selected = True
            Dialogs.Click(sms.btnFaxCancel)
            Assert.Contains(answers.Seen, Function(s) s.Contains("1건의 예약 팩스가 취소되었습니다"))
            sw.Restart()
            Do
                WaitList(sms)
            Loop While fnRow()?.SubItems(5).Text <> "취소" AndAlso sw.ElapsedMilliseconds < 15000
            Assert.Equal("취소", fnRow().SubItems(5).Text)
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' The blacklist takes a number once; the same number again is refused with the add
    ' window's own words and listed once.
    <Fact>
    Public Sub BlacklistRefusesANumberListedAlready()
        Session.SignIn()
        Using answers As New Answers()
            answers.When(Of frmBlackAdd)(Sub(f) f.BeginInvoke(Sub()
                                                                  f.txtBlackNumber.Text = "01066607007"
                                                                  f.txtRegReason.Text = strTag
                                                                  Dialogs.Click(f.btnOk)
                                                                  If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                                              End Sub))
            Dim frm As New frmBlackList()
            frm.Show()
            Dialogs.Pump(300)
            Dialogs.Click(frm.btnBlackAdd)
            Dialogs.Click(frm.btnBlackAdd)
            Dialogs.Pump(300)
            Assert.Contains(answers.Seen, Function(s) s.Contains("블랙리스트가 등록되었습니다"))
            Assert.Contains(answers.Seen, Function(s) s.Contains("이미 블랙리스트로 등록된 번호입니다"))
            Assert.Single(frm.lvBlacklist.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = strTag)
            frm.Dispose()
        End Using
    End Sub

    ' The first-call message (첫통화 문자, on in the service settings as sign-in reads
    ' them: the test's own values) goes to a number on its first call, not on its next.
    <Fact>
    Public Sub FirstCallMessageGoesOutOnTheNumbersFirstCallAlone()
        Session.SignIn()
        VARS_CID.VAR_CID_UNREG_SMS_SEND_TF = True
        VARS_CID.VAR_CID_UNREG_SMS_NUMBER = "0212345678"
        VARS_CID.VAR_CID_UNREG_SMS_MESSAGE = strTag & " 첫 통화 감사합니다"
        ' Two calls of one number, as the caller-ID events record them.
        FUNC_CID.fnPhoneInsert("01066608008", "0212345678", True)
        FUNC_CID.fnPhoneInsert("01066608008", "0212345678", True)
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CO_SMS..SP_TRAN_SEL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Assert.Single(dt.Rows.Cast(Of DataRow)(), Function(r) r("Message").ToString() = strTag & " 첫 통화 감사합니다" AndAlso r("Phone").ToString() = "01066608008")
    End Sub

    ' A fax already sent (stored by the test's own calls as the send stores one, a minute ago) is
    ' not cancelled: the fax list's cancel answers that none can be.
    <Fact>
    Public Sub SentFaxIsNotCancelled()
        Session.SignIn()
        Using answers As New Answers()
            Dim intFax As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CO_SMS_FAX..USP_Fax_Send_FOR_FileName",
                                                                    New SqlClient.SqlParameter("@UserIdx", VARS.VARS_LOGIN_USER_KEY),
                                                                    New SqlClient.SqlParameter("@MemberIdx", 0),
                                                                    New SqlClient.SqlParameter("@MemberName", strTag)))
            DBCONN.fnGetExecProcScalar(0, "CS_SMS_FAX_SEND",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@FaxIdx", intFax),
                                       New SqlClient.SqlParameter("@FaxNumber", "0212349998"),
                                       New SqlClient.SqlParameter("@FaxTitle", strTag & " 보낸 팩스"),
                                       New SqlClient.SqlParameter("@SendDate", Now.AddMinutes(-1)))
            Dim host As New Form With {.Width = 1400, .Height = 900}
            Dim sms As New ucSms With {.Dock = DockStyle.Fill}
            host.Controls.Add(sms)
            host.Show()
            Dialogs.Pump(500)
            sms.TabControl1.SelectedTab = sms.tabFaxList
            Dim fnRow = Function() sms.lvSmsFaxList.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(4).Text = strTag & " 보낸 팩스")
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                WaitList(sms)
            Loop While fnRow() Is Nothing AndAlso sw.ElapsedMilliseconds < 15000
            fnRow().Selected = True
            Dialogs.Click(sms.btnFaxCancel)
            Assert.Contains(answers.Seen, Function(s) s.Contains("취소할 수 있는 팩스가 없습니다"))
            host.Dispose()
        End Using
    End Sub

    ' A fax the service has not answered a result for (its Rlst "-") is counted in the fax list's
    ' status line as 대기, not left at 0.
    <Fact>
    Public Sub FaxWithNoResultYetIsCountedAsWaiting()
        Session.SignIn()
        Dim intFax As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CO_SMS_FAX..USP_Fax_Send_FOR_FileName",
                                                                New SqlClient.SqlParameter("@UserIdx", VARS.VARS_LOGIN_USER_KEY),
                                                                New SqlClient.SqlParameter("@MemberIdx", 0),
                                                                New SqlClient.SqlParameter("@MemberName", strTag)))
        DBCONN.fnGetExecProcScalar(0, "CS_SMS_FAX_SEND",
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@FaxIdx", intFax),
                                   New SqlClient.SqlParameter("@FaxNumber", "0212349997"),
                                   New SqlClient.SqlParameter("@FaxTitle", strTag & " 대기 팩스"),
                                   New SqlClient.SqlParameter("@SendDate", Now.AddMinutes(-1)))
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        host.Controls.Add(sms)
        host.Show()
        Dialogs.Pump(500)
        WaitList(sms)
        sms.TabControl1.SelectedTab = sms.tabFaxList
        WaitList(sms)
        Assert.Contains("검색 1건", sms.statusFax.Text)
        Assert.Contains("대기 1건", sms.statusFax.Text)
        host.Dispose()
    End Sub

    ' 문자 on a row of the e-mail list (a mail stored by the test's own call, as the e-mail
    ' window stores one) lists its member with name and mobile, and the SMS goes to that mobile.
    <Fact>
    Public Sub SmsFromAnEmailRowReachesItsMember()
        Session.SignIn()
        Using answers As New Answers()
            Dim intKey As Integer = AddMember(strTag & " 메일문자", "01066610010")
            DBCONN.fnGetExecProcScalar(0, "CS_EMAIL_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@MemberKey", intKey), New SqlClient.SqlParameter("@EmailUserName", strTag & " 메일문자"),
                                       New SqlClient.SqlParameter("@EmailAddr", strTag & "@example.com"), New SqlClient.SqlParameter("@EmailTitle", strTag & " 메일"))
            Dim sms As ucSms = OpenMessages(answers, "0912345678")
            Dim row As ListViewItem
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                sms.TabControl1.SelectedTab = sms.tabSmsSend
                WaitList(sms)
                sms.TabControl1.SelectedTab = sms.tabEmailList
                WaitList(sms)
                row = sms.lvSmsEmailList.Items.Cast(Of ListViewItem)().SingleOrDefault(Function(i) i.SubItems(5).Text = strTag & " 메일")
            Loop While row Is Nothing AndAlso sw.ElapsedMilliseconds < 30000
            row.Selected = True
            Dim strListed As String = Nothing
            answers.Reply("충전하시겠습니까", DialogResult.No)
            ' Filled once (the window's texts change while it sends, which would read as a new question).
            answers.When(Of frmSmsSendNew)(Sub(f) If strListed Is Nothing Then f.BeginInvoke(Sub()
                                                                    Dim i As ListViewItem = f.lvSmsMember.Items(0)
                                                                    strListed = i.Text & "|" & i.SubItems(4).Text
                                                                    i.Checked = True
                                                                    f.chkAdverTF.Checked = False
                                                                    f.UcMsgBox1.txtContents.Text = strTag & " 메일 확인 부탁드립니다"
                                                                    Dialogs.Click(f.btnOk)
                                                                    If f.Visible Then f.DialogResult = DialogResult.Cancel
                                                                End Sub))
            Dialogs.Click(sms.btnEmailSms)
            Dialogs.Pump(500)
            Assert.Equal(strTag & " 메일문자|010-6661-0010", strListed)
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsSendResult") AndAlso s.Contains("전송 성공 1"))
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CO_SMS..SP_TRAN_SEL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            Assert.Equal({strTag & " 메일 확인 부탁드립니다|01066610010"}, dt.Rows.Cast(Of DataRow)().Select(Function(r) r("Message").ToString() & "|" & r("Phone").ToString()).Where(Function(t) t.StartsWith(strTag)))
            sms.ParentForm.Dispose()
        End Using
    End Sub
    ' 1번, 2번 모두 전송 from the member window, the first number sent and the second (too
    ' short) refused: the member counts as sent and is unchecked, so a second press sends nothing again.
    <Fact>
    Public Sub SmsToBothNumbersCountsAsSentWhenTheFirstGoesOut()
        Session.SignIn()
        Dim strOldReceiver As String = Global.RenriLia.My.MySettings.Default.SMS_RECEIVER_NUMBER
        Try
            Using answers As New Answers()
                OpenMessages(answers, "0232345678").ParentForm.Dispose()
                Dim add As New frmMemberAddNew()
                add.Show()
                Dialogs.Pump(300)
                add.txtMemberName.Text = strTag & " 두번호"
                add.txtMobile1.Text = "01066630031"
                add.txtMobile2.Text = "12345"
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(200)
                Dim info As New frmMemberInfo(add.fnGetMemberKey())
                add.Dispose()
                info.Show()
                Dialogs.Pump(500)
                Dim blnChecked As Boolean = True
                answers.Reply("충전하시겠습니까", DialogResult.No)
                answers.When(Of frmSmsSendNew)(Sub(f) f.BeginInvoke(Sub()
                                                                        ReserveTests.SelectText(f.cboReceiver, "1번, 2번 모두 전송")
                                                                        f.chkAdverTF.Checked = False
                                                                        f.UcMsgBox1.txtContents.Text = strTag & " 두 번호"
                                                                        Dialogs.Click(f.btnOk)
                                                                        blnChecked = f.lvSmsMember.Items(0).Checked
                                                                        f.DialogResult = DialogResult.Cancel
                                                                    End Sub))
                Dialogs.Click(info.btnSmsSend)
                Dialogs.Pump(500)
                Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsSendResult") AndAlso s.Contains("전송 성공 1"))
                Assert.False(blnChecked)
                info.Dispose()
            End Using
        Finally
            Global.RenriLia.My.MySettings.Default.SMS_RECEIVER_NUMBER = strOldReceiver
        End Try
    End Sub
    ' The send tab's recipients chosen by 회원 상태 (만기 회원) hold only the expired member.
    <Fact>
    Public Sub RecipientsByStatusHoldOnlyThatStatus()
        Session.SignIn()
        Using New Answers()
            AddMember(strTag & " 가", "01066611011")
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            frm.txtMemberName.Text = strTag & " 나"
            frm.txtMobile1.Text = "01066611012"
            frm.chkEndTF.Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            Dim host As New Form With {.Width = 1400, .Height = 900}
            Dim sms As New ucSms With {.Dock = DockStyle.Fill}
            host.Controls.Add(sms)
            host.Show()
            Dialogs.Pump(500)
            WaitList(sms)
            sms.TabControl1.SelectedTab = sms.tabSmsSend
            WaitList(sms)
            ReserveTests.SelectText(sms.cboMemberStatus, "만기 회원")
            WaitList(sms)
            FindMembers(sms)
            Assert.Equal({strTag & " 나"}, sms.lvSmsMember.Items.Cast(Of ListViewItem)().Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text).First(Function(t) t.StartsWith(strTag))).ToArray())
            host.Dispose()
        End Using
    End Sub
    ' The result window of an SMS sent from the 메시지 tab reads the amount the screen
    ' priced it at (the plan's 14원 an SMS), not 0원.
    <Fact>
    Public Sub SentSmsResultReadsItsPrice()
        Session.SignIn()
        Using answers As New Answers()
            AddMember(strTag & " 금액", "01066611011")
            Dim sms As ucSms = OpenMessages(answers, "0222345678")
            FindMembers(sms)
            sms.lvSmsMember.Items.Cast(Of ListViewItem)().Single().Checked = True
            sms.chkAdverTF.Checked = False
            sms.UcMsgBox1.txtContents.Text = strTag & " 내일 휴무입니다"
            Assert.Equal("1명 (비용 14원)", sms.txtMemberCount.Text)
            answers.Reply("충전하시겠습니까", DialogResult.No)
            answers.When(Of RiverControl.frmSmsNotice)(Sub(f) f.DialogResult = DialogResult.OK)
            Dim strUseMoney As String = Nothing
            answers.When(Of frmSmsSendResult)(Sub(f)
                                                  strUseMoney = f.txtUseMoney.Text
                                                  f.DialogResult = DialogResult.OK
                                              End Sub)
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(500)
            Assert.Equal("14", strUseMoney)
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' An SMS to several members turned into an ad from the notice's question leaves out
    ' the member who refused ads (reserved for 10:00 tomorrow, as ads go out by day).
    <Fact>
    Public Sub SmsTurnedIntoAnAdLeavesOutTheMemberWhoRefusedAds()
        Session.SignIn()
        Using answers As New Answers()
            AddMember(strTag & " 동의", "01066614014")
            Dim frm As New frmMemberAddNew()
            frm.Show()
            Dialogs.Pump(300)
            frm.txtMemberName.Text = strTag & " 거부"
            frm.txtMobile1.Text = "01066614015"
            frm.chkMarketingTF.Checked = False
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            Dim sms As ucSms = OpenMessages(answers, "0232345678")
            ' The list's 광고 수신 choice: those who agreed to ads and those who refused them.
            sms.cboMarketingTF.SelectedIndex = 0
            WaitList(sms)
            FindMembers(sms)
            Assert.Equal(2, sms.lvSmsMember.Items.Count)
            For Each lvi As ListViewItem In sms.lvSmsMember.Items
                lvi.Checked = True
            Next
            sms.chkAdverTF.Checked = False
            sms.chkReserveTF.Checked = True
            sms.dtpReserveDate.Value = Today.AddDays(1)
            sms.dtpReserveTime.Value = Today.AddHours(10)
            sms.UcMsgBox1.txtContents.Text = strTag & " 봄맞이 할인 안내"
            answers.Reply("충전하시겠습니까", DialogResult.No)
            answers.When(Of RiverControl.frmSmsNotice)(Sub(f) f.DialogResult = DialogResult.Cancel)
            answers.Reply("광고 메시지로 전송하시겠습니까", DialogResult.Yes)
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(500)
            Assert.Contains(answers.Seen, Function(s) s.Contains("광고를 수신 거부한 회원이 1명"))
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("frmSmsSendResult") AndAlso s.Contains("전송 성공 1"))
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' 통화 목록 keeps the received call of a member removed afterwards, with no name
    ' (통화 통계 counts it too).
    <Fact>
    Public Sub CallListKeepsTheCallOfARemovedMember()
        Session.SignIn()
        Dim strPhone As String = "01066613013"
        Using New Dialogs()
            Dim intKey As Integer = AddMember(strTag & " 통화", strPhone)
            FUNC_CID.fnPhoneInsert(strPhone, "0212345678", True)
            Dim frm As New frmMemberRemove(intKey)
            frm.Show()
            Dialogs.Pump(300)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
        End Using
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        host.Controls.Add(sms)
        host.Show()
        Dialogs.Pump(500)
        sms.TabControl1.SelectedTab = sms.tabCallList
        sms.txtCallKeyword.Text = strPhone
        ' A search asked for while the list still loads is dropped: asked again once it's done.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            WaitList(sms)
            Dialogs.Click(sms.btnCallRefresh)
            WaitList(sms)
        Loop Until sms.lvSmsCallList.Items.Count > 0 OrElse sw.ElapsedMilliseconds > 10000
        Dim row As ListViewItem = sms.lvSmsCallList.Items.Cast(Of ListViewItem)().Single()
        Assert.Equal({"수신", "010-6661-3013", "(모름)"}, {row.Text, row.SubItems(4).Text, row.SubItems(5).Text})
        host.Dispose()
    End Sub

    ' A staff member without 모든 회원 조회 (whose views send her scope) finds on a member's 통화 tab
    ' the call of her own member, none of another's, and the tab's footer counts the calls listed.
    <Fact>
    Public Sub StaffWithoutAllMembersSeesOnlyHerMembersCalls()
        Session.SignIn()
        Try
            Dim keys As Integer()
            Using New Dialogs()
                keys = MemberTests.fnStaffMembers(strTag)
                FUNC_CID.fnPhoneInsert("01055568001", "0212345678", True)
                FUNC_CID.fnPhoneInsert("01055568002", "0212345678", True)
                Session.fnLogin(strTag.ToLowerInvariant(), "pw" & strTag.ToLowerInvariant()).Dispose()
            End Using
            Dim counts As New List(Of Integer)
            For Each intKey As Integer In keys
                Dim info As ucMemberInfo = MemberTests.fnShowMemberInfo(intKey)
                Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
                detail.TabControl1.SelectedTab = detail.tabMemberCall
                Dialogs.Pump(500)
                counts.Add(detail.lvMemberInfoCall.Items.Count)
                Assert.Contains("검색 " & detail.lvMemberInfoCall.Items.Count & "건", detail.stMemberInfoCall.Text)
                info.ParentForm.Dispose()
            Next
            Assert.Equal({0, 1}, counts)
        Finally
            Using New Dialogs()
                Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            End Using
        End Try
    End Sub

    ' 메시지 통계 with a sender number chosen counts that number's texts alone.
    <Fact>
    Public Sub MessageStatisticsCountTheChosenSendersTextsAlone()
        Session.SignIn()
        Dim strSender As String = "02" & (New Random()).Next(10000000, 99999999).ToString()
        Using answers As New Answers()
            AddMember(strTag & " 통계", "01066612012")
            Dim sms As ucSms = OpenMessages(answers, strSender)
            FindMembers(sms)
            sms.lvSmsMember.Items.Cast(Of ListViewItem)().Single().Checked = True
            sms.chkAdverTF.Checked = False
            sms.UcMsgBox1.txtContents.Text = strTag & " 통계 문자"
            answers.Reply("충전하시겠습니까", DialogResult.No)
            answers.When(Of RiverControl.frmSmsNotice)(Sub(f) f.DialogResult = DialogResult.OK)
            answers.When(Of frmSmsSendResult)(Sub(f) f.DialogResult = DialogResult.OK)
            Dialogs.Click(sms.btnSmsSend)
            Dialogs.Pump(500)
            sms.ParentForm.Dispose()
            ' A text of today from another of the account's numbers.
            DBCONN.fnGetExecProcScalar(0, "CS_SMS_SEND", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@Phone", "01066612013"),
                                       New SqlClient.SqlParameter("@Sender", "0299990000"), New SqlClient.SqlParameter("@Message", strTag), New SqlClient.SqlParameter("@SendDate", Now), New SqlClient.SqlParameter("@SendDiv", "S"))
            Dim host As New Form With {.Width = 1400, .Height = 900}
            Dim status As New ucSms With {.Dock = DockStyle.Fill}
            host.Controls.Add(status)
            host.Show()
            WaitList(status)
            status.TabControl1.SelectedTab = status.tabMsgStatus
            WaitList(status)
            status.cboMsgStatusSender.SelectedIndex = status.cboMsgStatusSender.Items.Cast(Of Object)().ToList().FindIndex(Function(o) o.ToString() = strTag)
            Dialogs.Click(status.btnMsgStatusRefresh)
            WaitList(status)
            Dim row As ListViewItem = status.lvSmsMsgStatus.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = Today.Day & "일")
            Assert.Equal("1", row.SubItems(1).Text)
            host.Dispose()
        End Using
    End Sub

    ' A sender number registered from the tab's 발신번호 button is offered at once by the sent list's
    ' and the statistics' sender filters.
    <Fact>
    Public Sub SenderRegisteredFromTheTabIsOfferedByItsFilters()
        Session.SignIn()
        Dim strSender As String = "02" & (New Random()).Next(10000000, 99999999).ToString()
        Using answers As New Answers()
            Dim sms As ucSms = OpenMessages(answers, strSender)
            Assert.Contains(sms.cboSendSender.Items.Cast(Of Object)(), Function(o) o.ToString() = strTag)
            Assert.Contains(sms.cboMsgStatusSender.Items.Cast(Of Object)(), Function(o) o.ToString() = strTag)
            sms.ParentForm.Dispose()
        End Using
    End Sub

    ' With 문자 현황 filled, the tabs switched in quick succession (통화 목록, 문자 현황,
    ' 이메일 현황, ...) while the screen redraws the list leave 문자 현황, shown last, with its texts
    ' and write no error report (an exception an event leaves is reported as Main reports it).
    <Fact>
    Public Sub SentListHoldsItsRowsAfterQuickTabSwitches()
        Session.SignIn()
        For Each strText As String In Enumerable.Range(1, 100).Select(Function(n) " " & n)
            DBCONN.fnGetExecProcScalar(0, "CS_SMS_SEND",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@Phone", "01066614014"),
                                       New SqlClient.SqlParameter("@Message", strTag & strText),
                                       New SqlClient.SqlParameter("@SendDiv", "S"),
                                       New SqlClient.SqlParameter("@SendDate", Now.AddMinutes(-1)))
        Next
        Dim lngReports As Long = MainWindowTests.fnReportLength()
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(sender, e) fnErrorReport("MAIN:ThreadException", e.Exception)
        AddHandler Application.ThreadException, onError
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Try
            Dim sms As New ucSms With {.Dock = DockStyle.Fill}
            host.Controls.Add(sms)
            host.Show()
            Dialogs.Pump(500)
            WaitList(sms)
            sms.TabControl1.SelectedTab = sms.tabSmsList
            WaitList(sms)
            For intRound As Integer = 1 To 8
                For Each tab As TabPage In {sms.tabCallList, sms.tabSmsList, sms.tabEmailList, sms.tabSmsList, sms.tabCallList, sms.tabSmsList}
                    sms.TabControl1.SelectedTab = tab
                    Dim sw As Stopwatch = Stopwatch.StartNew()
                    Do
                        sms.lvSmsSmsList.Invalidate()
                        Application.DoEvents()
                    Loop While sw.ElapsedMilliseconds < 20 * intRound
                Next
            Next
            WaitList(sms)
            Assert.Equal(100, sms.lvSmsSmsList.Items.Cast(Of ListViewItem)().Count(Function(i) i.SubItems(5).Text.StartsWith(strTag)))
            Assert.Equal("", MainWindowTests.fnReportsSince(lngReports))
        Finally
            RemoveHandler Application.ThreadException, onError
            host.Dispose()
        End Try
    End Sub
End Class
