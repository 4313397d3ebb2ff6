''' <summary>
''' Dialog that collects push-message text, which the caller reads through fnGetPushMsg once the
''' dialog returns OK.
''' </summary>
Public Class frmAppMemberPush


    Private Sub frmAppMemberPush_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Function fnGetPushMsg()
        Return txtPushMsg.Text
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Text under 10 characters only shows a warning, so DialogResult stays unset and the
        ' dialog stays open.
        If txtPushMsg.Text.Length < 10 Then
            FUNC_MSGBOX.ShowMsg("메시지 내용을 10자 이상으로 입력하여 주세요." _
                               , MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
