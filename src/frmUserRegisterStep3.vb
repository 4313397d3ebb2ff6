' Collects the login id and password for sign-up and exposes them through getters once the dialog
' returns OK. A passed duplicate check is recorded by disabling the id box. fnFormValidCheck
' refuses OK while that box is still enabled, so the id can't change after it was checked.
Imports System.Data.SqlClient

''' <summary>
''' Sign-up step 3: login id and password. The id must pass the duplicate check before OK.
''' frmLogin reads the id, the hashed password and its mask for CS_USER_INSERT.
''' </summary>
Public Class frmUserRegisterStep3
    Inherits frm00ShowDialog

    Public Function fnGetUserId() As String
        ' Trimmed and lowercased, so "MyShop01 " and "myshop01" are one id to the duplicate check.
        Return txtUserId.Text.Trim.ToLower
    End Function

    ''' <summary>Hashed the same way frmLogin hashes the password it logs in with.</summary>
    Public Function fnGetUserPwd() As String
        Return RiverControl.RcUserLib.fnGetMD5("ho" & txtUserPwd.Text & "use")
    End Function

    ''' <summary>The password's first two characters, the rest as "*".</summary>
    Public Function fnGetUserPwdMask() As String
        Dim strPwd As String = txtUserPwd.Text
        ' Masks by length: "abcdef" gives "ab****", "ab" gives "**", and an empty password gives
        ' an empty string.
        If strPwd.Length <= 2 Then Return New String("*"c, strPwd.Length)
        Return strPwd.Substring(0, 2) & New String("*"c, strPwd.Length - 2)
    End Function

    Private Sub btnDupliCheck_Click(sender As Object, e As EventArgs) Handles btnDupliCheck.Click
        If fnGetUserId.Length < 6 Then
            FUNC_MSGBOX.ShowMsg("아이디는 6자 이상으로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If RiverControl.RcUserLib.fnValidSpCharTF(fnGetUserId) = False Then
            FUNC_MSGBOX.ShowMsg("아이디에 특수 문자는 사용할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The normalized id is written back, so the box shows exactly the text that was
            ' checked and later returned.
            txtUserId.Text = fnGetUserId()

            If CInt(DBREQ.fnGetServerReqScalar("CS_USER_SELECT_DUPLICHECK", New SqlParameter("@UserId", txtUserId.Text))) > 0 Then
                FUNC_MSGBOX.ShowMsg("아쉽지만 누군가 사용중인 아이디입니다.", MsgBoxStyle.Exclamation)
                txtUserId.Focus()
            Else
                FUNC_MSGBOX.ShowMsg("멋진 아이디입니다. 사용해도 좋습니다.", MsgBoxStyle.Information)
                ' Disabling the box and the button serves as the checked flag; nothing in this
                ' form enables them again.
                txtUserId.Enabled = False
                btnDupliCheck.Enabled = False
                txtUserPwd.Focus()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' This comes before the disabling, and btnOk_Click re-enables the controls after any
        ' result anyway.
        If txtUserId.Enabled = True Then FUNC_MSGBOX.ShowMsg("아이디 중복 여부를 확인하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If txtUserPwd.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtUserPwd.Text.Length < 6 Then FUNC_MSGBOX.ShowMsg("비밀번호가 너무 짧습니다.", MsgBoxStyle.Exclamation) : Return False
        If txtUserPwd.Text <> txtUserPwd2.Text Then FUNC_MSGBOX.ShowMsg("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() Then
            Me.DialogResult = DialogResult.OK
        End If
        pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
    End Sub
End Class
