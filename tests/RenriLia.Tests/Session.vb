' Signs in through the program's own login window, as the tests' account or as given.
Public Module Session
    Public Function fnLogin(strId As String, strPwd As String) As frmLogin
        Dim login As New frmLogin()
        login.Show()
        Dialogs.Pump(200)
        login.txtUserId.Text = strId
        login.txtUserPwd.Text = strPwd
        Dialogs.Click(login.btnLogin)
        Dialogs.Pump(200)
        Return login
    End Function

    ''' <summary>Signs in as the tests' account unless it already is; the tests start here.</summary>
    Public Sub SignIn()
        If VARS.VARS_LOGIN_USER_KEY = ServerFixture.UserKey Then Return
        Using New Dialogs()
            fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
    End Sub
End Module
