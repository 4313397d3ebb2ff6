''' <summary>
''' Payer details for frmSmsPayStep3. An empty name starts from the logged-in user's name.
''' </summary>
Public Class frmSmsPayStep2
    Inherits frm00ShowDialog

    Public Sub New(ByVal UserName As String)
        InitializeComponent()

        ' The name argument is used when it is non-empty; the mobile number always comes from the
        ' login.
        txtUserName.Text = IIf(UserName.Length > 0, UserName, VARS.VARS_LOGIN_USER_NAME)
        txtUserMobile.Text = VARS.VARS_LOGIN_USER_MOBILE
        ' The login id is an e-mail address where the user signed up with one.
        If VARS.VARS_LOGIN_USER_ID.Contains("@") Then txtUserEmail.Text = VARS.VARS_LOGIN_USER_ID
    End Sub

    Public Function fnGetUserName() As String
        Return txtUserName.Text.Trim
    End Function

    Public Function fnGetUserMobile() As String
        ' Dashes are removed, so a dashed number is both checked and returned as digits only.
        Return txtUserMobile.Text.Replace("-", "").Trim
    End Function

    Public Function fnGetUserEmail() As String
        Return txtUserEmail.Text.Trim
    End Function

    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled first and every return path leaves them so; btnOk_Click
        ' re-enables them after the check.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If fnGetUserName.Length = 0 Then FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' The dash-free number must be numeric and 10 or 11 characters long: 11 digits pass, 9 or
        ' 12 fail.
        If fnGetUserMobile.Length < 10 Or fnGetUserMobile.Length > 11 Or Not IsNumeric(fnGetUserMobile) Then
            FUNC_MSGBOX.ShowMsg("휴대폰 번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If
        ' An empty e-mail is allowed; a non-empty one only needs to contain "@".
        If fnGetUserEmail.Length > 0 And Not fnGetUserEmail.Contains("@") Then
            FUNC_MSGBOX.ShowMsg("이메일을 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() Then
            Me.DialogResult = DialogResult.OK
        End If
        ' Runs after both outcomes, so a failed check leaves the form editable again.
        pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
    End Sub
End Class
