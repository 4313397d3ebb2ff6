' The program's start: login window, sign-in against the server stand-in, main window.
<Collection("Program")>
Public Class StartTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    <Fact>
    Public Sub LoginOpensMainWindowWithHome()
        Using dialogs As New Dialogs()
            ' fnLogin returns the login form once the sign-in attempt has finished, so its
            ' DialogResult shows whether the sign-in was accepted.
            Dim login As frmLogin = fnLogin(ServerFixture.UserId, ServerFixture.UserPwd)
            Assert.Equal(DialogResult.OK, login.DialogResult)
            ' A successful sign-in leaves the account's key in the global VARS, where later code
            ' reads the signed-in user.
            Assert.Equal(ServerFixture.UserKey, VARS.VARS_LOGIN_USER_KEY)
            login.Dispose()

            Dim main As New frmMainMdi5()
            main.Show()
            ' Pumping for up to 2000 ms lets the main window finish loading before its panel is
            ' inspected.
            Dialogs.Pump(2000)
            Assert.Contains(main.pnlMainContainer.Controls.Cast(Of Control)(), Function(c) TypeOf c Is ucHome)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyIdIsRefused()
        Using dialogs As New Dialogs()
            Dim login As frmLogin = fnLogin(ServerFixture.UserId, "wrong")
            Assert.NotEqual(DialogResult.OK, login.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("일치하는 정보가 없습니다"))
            login.Dispose()

            ' The same Dialogs scope is kept, so Seen still holds the first refusal text, and the
            ' check passes on any entry that contains the new message.
            login = fnLogin("", ServerFixture.UserPwd)
            Assert.NotEqual(DialogResult.OK, login.DialogResult)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("아이디를 입력하여 주세요"))
            login.Dispose()
        End Using
    End Sub

    ' Each sign-in counts one in the account's login count (its main window's prompts start after 20).
    <Fact>
    Public Sub EachLoginCountsOne()
        Using New Dialogs()
            fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            ' The value is read after a first sign-in, so it is above zero whatever earlier tests
            ' did.
            Dim intFirst As Integer = VARS.VARS_LOGIN_COUNT
            fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            Assert.True(intFirst > 0)
            ' For example, if the first read gives 5, the second sign-in must leave 6.
            Assert.Equal(intFirst + 1, VARS.VARS_LOGIN_COUNT)
        End Using
    End Sub
End Class
