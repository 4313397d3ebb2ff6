' Changes the password in two server calls, confirm then update, and writes a work log entry on
' success. fnFormValidCheck disables the panel and buttons before checking. Every path through
' btnOk_Click enables them again, either right after a failed check or in Finally.
Imports System.Data.SqlClient

''' <summary>
''' Changes the logged-in account's password: the current one is confirmed first with
''' CS_USER_SELECT_PWD_CONFIRM, as frmUserPwdConfirm does.
''' </summary>
Public Class frmUserPwdModify
    Inherits frm00ShowDialog

    Private Sub frmUserPwdModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUserId.Text = VARS.VARS_LOGIN_LOGINUSER_ID
    End Sub

    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If txtOldPwd.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("현재 비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtNewPwd.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("새 비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtNewPwd.Text.Length < 6 Then FUNC_MSGBOX.ShowMsg("비밀번호가 너무 짧습니다.", MsgBoxStyle.Exclamation) : Return False
        If txtNewPwd.Text <> txtNewPwd2.Text Then FUNC_MSGBOX.ShowMsg("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.Exclamation) : Return False
        ' Checked last, so a demo session still gets the input messages before being refused.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then FUNC_MSGBOX.ShowMsg("데모 모드에서는 수정할 수 없습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The logged-in user key is sent both as @UserKey and as @HeadUserKey, and any count
            ' of zero or less means the current password didn't match.
            Dim cntUser As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SELECT_PWD_CONFIRM",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@UserPwd", RiverControl.RcUserLib.fnGetMD5("ho" & txtOldPwd.Text & "use"))))
            If cntUser <= 0 Then
                FUNC_MSGBOX.ShowMsg("현재 비밀번호를 확인하여 주세요.", MsgBoxStyle.Exclamation)
                txtOldPwd.Focus()
                ' Exiting inside Try still runs Finally, which re-enables the controls so the user
                ' can retype the current password.
                Exit Sub
            End If

            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UPDATE_PWD",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@UserPwd", RiverControl.RcUserLib.fnGetMD5("ho" & txtNewPwd.Text & "use")))) > 0 Then
                ' The work log entry and the OK result follow only a positive update result;
                ' anything else leaves the dialog open with a general error message.
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "비밀번호 변경", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("비밀번호가 변경되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
