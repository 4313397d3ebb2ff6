''' <summary>
''' Sign-up step 1: the account holder's name and mobile. frmLogin reads both for CS_USER_INSERT.
''' </summary>
Public Class frmUserRegisterStep1
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Trimmed, so a name of spaces only counts as empty in the check below.
    ''' </summary>
    Public Function fnGetUserName() As String
        Return txtUserName.Text.Trim
    End Function

    ''' <summary>Digits only, e.g. "010-1234-5678" becomes "01012345678".</summary>
    Public Function fnGetUserMobile() As String
        Return txtUserMobile.Text.Replace("-", "").Trim
    End Function

    ''' <summary>
    ''' Returns at the first failing field, so each click shows at most one message.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If fnGetUserName.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Dim strMobile As String = fnGetUserMobile()
        ' The mobile must start with "01", have 10 or 11 characters and be numeric, so
        ' "0101234567" passes and "021234567" fails on its prefix.
        If Not strMobile.StartsWith("01") Or strMobile.Length < 10 Or strMobile.Length > 11 Or Not IsNumeric(strMobile) Then
            FUNC_MSGBOX.ShowMsg("휴대폰 번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() Then
            Me.DialogResult = DialogResult.OK
        End If
        ' Runs whether or not the check passed, undoing the disabling that fnFormValidCheck does
        ' first.
        pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
    End Sub
End Class
