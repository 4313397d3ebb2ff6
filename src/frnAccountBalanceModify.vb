''' <summary>
''' Loads the logged-in user's stored balance date and amount into the form when it opens, and saves
''' the edited values through a stored procedure when OK is clicked. The check step disables the
''' panel and both buttons before the save, and btnOk_Click turns them back on on every path,
''' whether the save succeeds, fails or throws.
''' </summary>
Public Class frnAccountBalanceModify
    Private Sub frnAccountBalanceModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_info()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_BALANCE_SELECT", {
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)}
            )

            ' With no rows the date picker and amount box keep their designer defaults; with
            ' several rows the loop overwrites the controls, so the last row's values are shown.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    dtpBalanceDate.Value = CDate(row.Item("BalanceDate"))
                    txtBalancePrice.SetMoneyValue = row.Item("BalancePrice").ToString
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' Locks input so the user can't edit or click again while the save runs.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If ( _
            fnFormValidCheck() <> True _
        ) Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Success means the procedure's scalar result converts to a number above zero; zero or
            ' less shows the generic error, and a null result makes CInt throw into the Catch.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_BALANCE_INSERT", {
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@BalanceKey", 1),
                New SqlClient.SqlParameter("@BalanceDate", dtpBalanceDate.Value),
                New SqlClient.SqlParameter("@BalancePrice", txtBalancePrice.GetMoneyValueInt)}
            )) > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "누적 잔액 초기값 설정")
                Call ShowMsg("누적 잔액의 초기값이 설정되었습니다.", MsgBoxStyle.Information)

                ' On a form shown modally, setting DialogResult closes it and returns OK to the
                ' caller.
                Me.DialogResult = DialogResult.OK
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success as well as failure, so the controls are re-enabled even while the
            ' dialog is closing.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
