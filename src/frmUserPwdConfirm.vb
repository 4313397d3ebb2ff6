' Asks the logged-in user to confirm their password, showing the current login ID on load. On OK,
' it checks the field is filled, hashes the password and asks a stored procedure for a match
' count. A positive count logs the action and closes with OK; otherwise the dialog stays open.
Imports System.Data.SqlClient

Public Class frmUserPwdConfirm
    Inherits frm00ShowDialog

    Private Sub frmUserPwdModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUserId.Text = VARS.VARS_LOGIN_LOGINUSER_ID
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before checking; when this returns False the caller re-enables
        ' them, otherwise the Finally block does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtOldPwd.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtOldPwd.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            Dim cntUser As Integer
            Dim paramList() As SqlParameter

            ' Upper bound 3 gives four slots, and the same user key fills both user parameters.
            paramList = New SqlParameter(3) {}

            paramList(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            paramList(1) = New SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_USER_KEY)
            paramList(2) = New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY)
            ' The typed password gets a fixed prefix and suffix before MD5, so a match needs the
            ' stored hash built the same way.
            paramList(3) = New SqlParameter("@UserPwd", RiverControl.RcUserLib.fnGetMD5("ho" & Me.txtOldPwd.Text & "use"))

            cntUser = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SELECT_PWD_CONFIRM", paramList))

            If cntUser > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "비밀번호 확인", 0, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("비밀번호가 확인되었습니다.", MsgBoxStyle.Information)

                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("비밀번호를 확인하여 주세요.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub
End Class
