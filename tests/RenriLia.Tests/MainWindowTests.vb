' The program's start as a new user meets it: sign-up from the login window, the identity check
' that a new account has yet to pass, and the main window's side menu and logout.
Imports System.IO

<Collection("Program")>
Public Class MainWindowTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' The error reports (FUNC_COMMON.fnErrorReport) that the RiverControl stand-in logged since lngFrom.
    Private Shared ReadOnly strReportLog As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RiverControl", "ErrorReport.log")
    Friend Shared Function fnReportsSince(lngFrom As Long) As String
        If Not File.Exists(strReportLog) Then Return ""
        Using fs As New FileStream(strReportLog, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            fs.Seek(lngFrom, SeekOrigin.Begin)
            Return New StreamReader(fs).ReadToEnd()
        End Using
    End Function
    Friend Shared Function fnReportLength() As Long
        Return If(File.Exists(strReportLog), New FileInfo(strReportLog).Length, 0)
    End Function

    <Fact>
    Public Sub SideMenuOpensEachScreenAndLogoutReturnsToLogin()
        Dim lngReports As Long = fnReportLength()
        Session.SignIn()
        Dim main As New frmMainMdi5()
        Using dialogs As New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
            ' The current screen: the frontmost one shown (a new screen comes to the front; one
            ' shown again hides the others).
            Dim fnCurrent = Function() main.pnlMainContainer.Controls.Cast(Of Control)().First(Function(c) c.Visible)

            ' The buttons that open a screen of their own, and the screen each makes current.
            For Each pair In {(main.btnHome, GetType(ucHome)), (main.btnCommunity, GetType(ucCommunityList)),
                              (main.btnOnlineMember, GetType(ucOnlineList)), (main.btnMemberInfo, GetType(ucMemberInfo)),
                              (main.btnMemberList, GetType(ucMemberList)), (main.btnMessage, GetType(ucSms)),
                              (main.btnReserve, GetType(ucReserveList)), (main.btnCounsel, GetType(ucCounselList)),
                              (main.btnAttend, GetType(ucAttendList)), (main.btnPayment, GetType(ucPaymentList)),
                              (main.btnProduct, GetType(ucProductList)), (main.btnStaff, GetType(ucStaffList))}
                Dialogs.Click(pair.Item1.lblMenuItem)
                Dialogs.Pump(300)
                Assert.IsType(pair.Item2, fnCurrent())
            Next

            ' The buttons that open a menu of their screens and windows beside them.
            For Each pair In {(main.btnNonMember, main.cmsNonMember), (main.btnStatus, main.cmsStatus),
                              (main.btnTool, main.cmsTool), (main.btnUsePlan, main.cmsUsePlan)}
                Dialogs.Click(pair.Item1.lblMenuItem)
                Dialogs.Pump(200)
                Assert.True(pair.Item2.Visible, pair.Item1.Name)
                pair.Item2.Close()
            Next
            main.mnuStatusMember.PerformClick()
            Dialogs.Pump(300)
            Assert.IsType(Of ucStatusMember)(fnCurrent())

            ' Online members, for an account that hasn't set up the member app, ask for its settings.
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            Assert.Equal("", fnReportsSince(lngReports))
        End Using

        ' Logout: the login window comes back in the main window's place; a cancelled login
        ' leaves the main window hidden.
        Using dialogs As New Dialogs(DialogResult.Cancel)
            Dialogs.Click(main.UcMainTopNew1.lblLogout)
            Assert.Contains(dialogs.Seen, Function(s) s.StartsWith("frmLogin"))
        End Using
        Assert.False(main.Visible)
        Assert.Equal(0, VARS.VARS_LOGIN_USER_KEY)
        main.Dispose()
    End Sub

    ' Answers the sign-up windows as a new user fills them: agreement, the three steps (the id
    ' checked for duplicates first), the menu choice and the finish window; others are noted and
    ' closed with OK.
    Private Shared Sub sbSignUp(login As frmLogin, strId As String, strPwd As String, seen As List(Of String))
        Dim handled As New HashSet(Of Form)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        ' A window still open after a while is one that refused its input: give up.
                        If f.Modal AndAlso f.Visible AndAlso sw.ElapsedMilliseconds > 20000 Then f.DialogResult = DialogResult.Cancel
                        If Not f.Modal OrElse Not f.Visible OrElse Not handled.Add(f) Then Continue For
                        seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                        ' Posted, so that a window that a click opens gets answered too.
                        f.BeginInvoke(Sub() sbAnswer(f, strId, strPwd, seen))
                    Next
                End Sub
            timer.Start()
            Dialogs.Click(login.btnUserRegister)
        End Using
    End Sub

    Private Shared Sub sbAnswer(f As Form, strId As String, strPwd As String, seen As List(Of String))
        Select Case True
            Case TypeOf f Is RiverControl.frmAgreementV2
                For Each chk As CheckBox In f.Controls.OfType(Of CheckBox)()
                    chk.Checked = True
                Next
                f.AcceptButton.PerformClick()
            Case TypeOf f Is frmUserRegisterStep1
                Dim step1 As frmUserRegisterStep1 = f
                step1.txtUserName.Text = "박신규"
                step1.txtUserMobile.Text = "010-2345-6789"
                Dialogs.Click(step1.btnOk)
            Case TypeOf f Is frmUserRegisterStep2
                Dim step2 As frmUserRegisterStep2 = f
                step2.txtCompanyTitle.Text = "신규 공방"
                step2.cboUserDiv.SelectedIndex = 1
                step2.cboUserArea.SelectedIndex = 1
                Dialogs.Click(step2.btnOk)
            Case TypeOf f Is frmUserRegisterStep3
                Dim step3 As frmUserRegisterStep3 = f
                step3.txtUserId.Text = strId
                Dialogs.Click(step3.btnDupliCheck)
                step3.txtUserPwd.Text = strPwd
                step3.txtUserPwd2.Text = strPwd
                Dialogs.Click(step3.btnOk)
            Case TypeOf f Is frmConfigMenuUse
                Dialogs.Click(CType(f, frmConfigMenuUse).btnOk)
            Case TypeOf f Is frmUserRegisterFinish
                Dim finish As frmUserRegisterFinish = f
                seen.Add("finish: " & finish.txtUserName.Text & " " & finish.txtCompanyTitle.Text & " " & finish.txtUserId.Text)
                f.DialogResult = DialogResult.OK
            Case Else
                f.DialogResult = DialogResult.OK
        End Select
    End Sub

    <Fact>
    Public Sub SignUpStoresTheAccountWhichWaitsForItsIdentityCheck()
        Dim strId As String = "new" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim seen As New List(Of String)
        Dim login As New frmLogin()
        login.Show()
        Dialogs.Pump(200)
        sbSignUp(login, strId, "pw5678", seen)
        Assert.Contains(seen, Function(s) s.Contains("멋진 아이디입니다"))
        Assert.Contains("finish: 박신규 신규 공방 " & strId, seen)
        Assert.Contains(seen, Function(s) s.StartsWith("frmNameAuthWaiting"))
        Assert.Equal(strId, login.txtUserId.Text)

        ' The id is taken now: 가입하기 without 중복 확인 is refused, and the check says so. The new
        ' account signs in only once its identity check is done, which the stand-in never completes.
        Using dialogs As New Dialogs()
            Dim step3 As New frmUserRegisterStep3()
            step3.Show()
            step3.txtUserId.Text = strId
            step3.txtUserPwd.Text = "pw5678"
            step3.txtUserPwd2.Text = "pw5678"
            Dialogs.Click(step3.btnOk)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("아이디 중복 여부를 확인하여 주세요"))
            Assert.Equal(DialogResult.None, step3.DialogResult)
            Dialogs.Click(step3.btnDupliCheck)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("누군가 사용중인 아이디입니다"))
            step3.Dispose()

            login.txtUserPwd.Text = "pw5678"
            Dialogs.Click(login.btnLogin)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("본인 인증을 완료한 후"))
            Assert.NotEqual(DialogResult.OK, login.DialogResult)
        End Using
        login.Dispose()
    End Sub

    ' Runs act while the modal windows it opens are answered: answer gives a window its step (it
    ' reads the window and closes it), or Nothing; a window given none is noted in seen and closed
    ' with OK (each time it shows: the tutorial shows one window again and again).
    Private Shared Sub sbAnswering(seen As List(Of String), answer As Func(Of Form, Action), act As Action)
        Dim handled As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       handled.RemoveWhere(Function(f) Not f.Visible)
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not (f.Modal AndAlso f.Visible) OrElse handled.Contains(f) Then Continue For
                                           seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                           Dim answering As Action = answer(f)
                                           If answering Is Nothing Then f.DialogResult = DialogResult.OK : Continue For
                                           handled.Add(f)
                                           f.BeginInvoke(answering)
                                       Next
                                   End Sub
            timer.Start()
            act()
            Dialogs.Pump(300)
        End Using
    End Sub

    ' The customer centre from the top bar lists the service's boards, takes a question
    ' on the chosen one, lists it there (not on another board, nor for another keyword) and reads
    ' it back.
    <Fact>
    Public Sub CustomerCentreListsItsBoardsAndTakesAQuestion()
        Dim lngReports As Long = fnReportLength()
        Session.SignIn()
        Dim strTitle As String = "Q" & Guid.NewGuid().ToString("N").Substring(0, 6) & " 예약 문의"
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        Dialogs.Click(main.UcMainTopNew1.lblCustomerBoard)
        Dialogs.Pump(300)
        Dim centre As ucCustomerCenter = main.pnlMainContainer.Controls.OfType(Of ucCustomerCenter)().Single()
        Assert.True(centre.Visible)
        Assert.Equal({"게시판 1", "게시판 2", "게시판 3"}, centre.cboBoardDiv.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray())

        centre.cboBoardDiv.SelectedIndex = 1
        centre.txtArticleTitle.Text = strTitle
        centre.txtArticleContents.Text = "첫 줄" & vbCrLf & "둘째 줄"
        sbAnswering(seen, Function(f) Nothing, Sub() Dialogs.Click(centre.btnArticleAdd))
        Dim fnTitles = Function() centre.lvArticle.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToList()
        Assert.Contains(strTitle, fnTitles())

        centre.txtKeyword.Text = "환불"
        Dialogs.Click(centre.btnSearch)
        Assert.DoesNotContain(strTitle, fnTitles())
        centre.txtKeyword.Text = "예약"
        centre.cboBoardDiv.SelectedIndex = 0
        Dialogs.Click(centre.btnSearch)
        Assert.DoesNotContain(strTitle, fnTitles())
        centre.cboBoardDiv.SelectedIndex = 1
        Dialogs.Click(centre.btnSearch)
        Assert.Equal({strTitle}, fnTitles().ToArray())

        ' Read back in the detail window.
        Dim strRead As String = ""
        centre.lvArticle.Items(0).Selected = True
        sbAnswering(seen, Function(f) If(TypeOf f Is frmCustomerBoardDetail, Sub()
                                                                                Dim detail As frmCustomerBoardDetail = f
                                                                                strRead = detail.txtArticleTitle.Text & "|" & detail.txtArticleContents.Text & "|" & detail.pnlComment.Visible
                                                                                f.DialogResult = DialogResult.Cancel
                                                                            End Sub, Nothing),
                    Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(centre.lvArticle, {EventArgs.Empty}))
        Assert.Equal(strTitle & "|첫 줄" & vbCrLf & "둘째 줄|True", strRead)
        Assert.DoesNotContain(seen, Function(s) s.StartsWith("frmMessageBox"))
        Assert.Equal("", fnReportsSince(lngReports))
        main.Dispose()
    End Sub

    ' A new user's question whether to take the tutorial offers 예, and 예 starts it.
    <Fact>
    Public Sub TutorialQuestionAnsweredYesStartsTheTutorial()
        Session.SignIn()
        Global.RenriLia.My.MySettings.Default.CONFIG_NEW_USER_GREETING_TF = False
        Assert.True(VARS.VARS_LOGIN_COUNT < 4 Or Not VARS.VARS_LOGIN_NAME_AUTH_TF)
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        sbAnswering(seen, Function(f) If(TypeOf f Is RiverControl.frmMessageBox AndAlso f.Controls.OfType(Of Label)().Any(Function(l) l.Text.Contains("튜토리얼")),
                                         Sub()
                                             Dim btnYes As Button = f.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "예")
                                             If btnYes Is Nothing Then f.DialogResult = DialogResult.OK Else btnYes.PerformClick()
                                         End Sub,
                                         Nothing),
                    Sub()
                        main.Show()
                        Dialogs.Pump(3000)
                    End Sub)
        Assert.Contains(seen, Function(s) s.StartsWith("frmNewUserGreeting"))
        Assert.Contains(seen, Function(s) s.StartsWith("frmTutorialMessage"))
        main.Dispose()
    End Sub

    ' A message of a long line and a line break (the demo question) shows every line in
    ' its box, wrapped within the box's width.
    <Fact>
    Public Sub MessageBoxShowsEveryLineOfItsText()
        Dim seen As New List(Of String)
        Dim strFit As String = ""
        Dim login As New frmLogin()
        login.Show()
        Dialogs.Pump(200)
        sbAnswering(seen, Function(f) If(TypeOf f Is RiverControl.frmMessageBox, Sub()
                                                                                    Dim lbl As Label = f.Controls.OfType(Of Label)().Single()
                                                                                    Dim pnl As Control = f.Controls.OfType(Of FlowLayoutPanel)().Single()
                                                                                    strFit = (lbl.Height >= 3 * lbl.Font.Height) & " " & (lbl.Bottom <= pnl.Top) & " " & (lbl.Right <= f.ClientSize.Width)
                                                                                    f.DialogResult = DialogResult.No
                                                                                End Sub, Nothing), Sub() Dialogs.Click(login.btnGuestLogin))
        Assert.Contains(seen, Function(s) s.Contains("또한, 일부 기능의 사용 제한이 있습니다."))
        Assert.Equal("True True True", strFit)
        login.Dispose()
    End Sub

    ' From the second sign-in the main window asks to hide the menus not used in the last
    ' 30 days, not naming 상담 (a counsel stored today); 예 hides them, and the next sign-in reads
    ' them hidden (a new start of the program begins with every menu shown) and 상담 shown.
    <Fact>
    Public Sub UnusedMenusAnsweredYesStayHiddenAtTheNextSignIn()
        Using New Dialogs()
            fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_COUNSEL_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@CounselKey", 0), New SqlClient.SqlParameter("@MemberKey", 0))
        ' Each window answered 예 (the greeting, already seen, is left out).
        Global.RenriLia.My.MySettings.Default.CONFIG_NEW_USER_GREETING_TF = True
        Dim main As New frmMainMdi5()
        Dim strAsked As String
        Using dialogs As New Dialogs(DialogResult.Yes)
            main.Show()
            Dialogs.Pump(4000)
            strAsked = dialogs.Seen.FirstOrDefault(Function(s) s.Contains("메뉴를 숨김"))
        End Using
        Assert.Contains("[배송, 예약, 출입]", strAsked)
        Assert.False(main.btnReserve.Visible)
        main.Dispose()

        VARS_MENUUSE.VARS_USE_RESERVE_TF = True
        VARS_MENUUSE.VARS_USE_LOGIS_TF = True
        VARS_MENUUSE.VARS_USE_ATTEND_TF = True
        Using New Dialogs()
            fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
        Assert.Equal("False False False True True", String.Join(" ", VARS_MENUUSE.VARS_USE_RESERVE_TF, VARS_MENUUSE.VARS_USE_LOGIS_TF, VARS_MENUUSE.VARS_USE_ATTEND_TF,
                                                                VARS_MENUUSE.VARS_USE_COUNSEL_TF, VARS_MENUUSE.VARS_USE_PAYMENT_TF))
    End Sub
End Class
