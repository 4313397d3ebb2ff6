' Runs two steps before login. The first finds account ids by name and mobile. The second sets a
' new password for the account matched by id, name and mobile together. A successful id search
' fills the reset fields with the first id found and the same name and mobile, so the user can go
' straight to the second step. Both steps strip dashes from the mobile and send server failures to
' the common error report.
Imports System.Data.SqlClient

''' <summary>
''' Opened from the login window before anyone is logged in, so every call goes through DBREQ.
''' The id is found by name and mobile; the password is set anew for the account that the id,
''' name and mobile name together.
''' </summary>
Public Class frmUserIdPwdFind
    Inherits frm00ShowDialog

    Private Sub btnFindId_Click(sender As Object, e As EventArgs) Handles btnFindId.Click
        ' Dashes are removed before the length check, so "010-1234-5678" becomes 11 digits and
        ' passes, while fewer than 10 digits are refused.
        Dim strMobile As String = txtFindMobile.Text.Replace("-", "").Trim
        If txtFindName.Text.Trim.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtFindName.Focus()
            Exit Sub
        End If
        If strMobile.Length < 10 Then
            FUNC_MSGBOX.ShowMsg("휴대폰 번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtFindMobile.Focus()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            txtFoundId.Text = ""

            dt = DBREQ.fnGetServerReqSelect("CS_USER_SELECT_FINDID",
                                            New SqlParameter("@UserName", txtFindName.Text.Trim),
                                            New SqlParameter("@UserMobile", strMobile))
            If dt.Rows.Count > 0 Then
                Dim ids As New List(Of String)
                For Each dr As DataRow In dt.Rows
                    ids.Add(dr("UserEmailId").ToString)
                Next
                ' Every matching id is shown, comma-separated; only the first goes into the reset
                ' box.
                txtFoundId.Text = String.Join(", ", ids)
                txtPwdUserId.Text = ids(0)
                txtPwdName.Text = txtFindName.Text.Trim
                txtPwdMobile.Text = strMobile
            Else
                FUNC_MSGBOX.ShowMsg("입력하신 정보로 가입된 아이디가 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnPwdReset_Click(sender As Object, e As EventArgs) Handles btnPwdReset.Click
        Dim strMobile As String = txtPwdMobile.Text.Replace("-", "").Trim
        If txtPwdUserId.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("아이디를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If txtPwdName.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If strMobile.Length < 10 Then FUNC_MSGBOX.ShowMsg("휴대폰 번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If txtNewPwd.Text.Length < 6 Then FUNC_MSGBOX.ShowMsg("비밀번호가 너무 짧습니다.", MsgBoxStyle.Exclamation) : Exit Sub
        If txtNewPwd.Text <> txtNewPwd2.Text Then FUNC_MSGBOX.ShowMsg("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The id is trimmed and lowercased as frmUserRegisterStep3.fnGetUserId returns it. The
            ' new password is hashed with the same expression as
            ' frmUserRegisterStep3.fnGetUserPwd.
            Dim intResult As Integer = CInt(DBREQ.fnGetServerReqScalar("CS_USER_UPDATE_PWD_FIND",
                                            New SqlParameter("@UserEmailId", txtPwdUserId.Text.Trim.ToLower),
                                            New SqlParameter("@UserName", txtPwdName.Text.Trim),
                                            New SqlParameter("@UserMobile", strMobile),
                                            New SqlParameter("@UserPwd", RiverControl.RcUserLib.fnGetMD5("ho" & txtNewPwd.Text & "use"))))
            ' Any positive result counts as success; zero or less gets the no-match message.
            If intResult > 0 Then
                FUNC_MSGBOX.ShowMsg("비밀번호가 변경되었습니다. 새 비밀번호로 로그인하여 주세요.", MsgBoxStyle.Information)
                ' Only the new-password boxes are cleared, so the id, name and mobile stay filled
                ' in.
                txtNewPwd.Text = "" : txtNewPwd2.Text = ""
            Else
                FUNC_MSGBOX.ShowMsg("입력하신 정보와 일치하는 계정이 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
