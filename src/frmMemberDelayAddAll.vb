''' <summary>
''' Dialog that accepts a delay reason and closes with OK only once the reason box holds text.
''' </summary>
Public Class frmMemberDelayAddAll

    Private Sub frmMemberProgramDelayAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If txtDelayName.Text.Length = 0 Then
            ShowMsg("연장 사유를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Setting DialogResult closes a modally shown form and returns OK to its caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
