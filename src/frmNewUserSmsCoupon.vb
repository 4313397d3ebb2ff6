''' <summary>
''' Issues a free message coupon for the logged-in user through a stored procedure whose scalar
''' result picks the outcome: positive logs the work, confirms and returns OK, -2 means another
''' account already received it, other values show a generic error.
''' </summary>
Public Class frmNewUserSmsCoupon
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            '-- 쿠폰 발행
            Dim nCount As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_USEINFO_SMSCOUPON_INSERT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)))

            If nCount > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "무료 메시지 쿠폰 발행", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("무료 메시지 쿠폰이 발행되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = DialogResult.OK
            Else
                ' Zero and negative values other than -2 reach the generic error, and DialogResult
                ' is set only on success.
                If nCount = -2 Then
                    FUNC_MSGBOX.ShowMsg("고객님께서는 타계정에서 무료 메시지 쿠폰을 발행 받으셨습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            ' Exceptions, including one from CInt when the scalar cannot be converted, are
            ' reported with the form caption as context.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Return
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
