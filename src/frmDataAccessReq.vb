''' <summary>
''' Modal dialog that collects a memo, cancels itself when the identity-verification flag is false,
''' and returns OK only for non-empty text, which the caller then reads through fnGetEtcMemo.
''' </summary>
Public Class frmDataAccessReq

    Private Sub frmDataAccessReq_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not VARS_LOGIN_NAME_AUTH_TF Then
            FUNC_MSGBOX.ShowMsg("본인인증을 하지 않은 경우 결제를 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
            ' Setting DialogResult on a modal form closes it, so the caller gets Cancel before any
            ' memo is entered.
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Public Function fnGetEtcMemo() As String
        Return txtEtcMemo.Text
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Only zero-length text is rejected, so a memo of just spaces still passes.
        If txtEtcMemo.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("작업 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Me.DialogResult = DialogResult.OK
    End Sub
End Class
