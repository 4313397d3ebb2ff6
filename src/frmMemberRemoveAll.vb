''' <summary>
''' Confirms a bulk member deletion. Clicking OK disables the panel and buttons and asks a final
''' Yes/No question. On Yes, it sets the form's DialogResult to OK; on No, it re-enables the
''' controls and leaves the result unchanged.
''' </summary>
Public Class frmMemberRemoveAll
    Private Function fnFormValidCheck() As Boolean
        ' The controls stay disabled after return, so every caller must re-enable them.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If ShowMsg("회원을 일괄 삭제하시겠습니까? 삭제된 데이터는 복구할 수 없습니다." & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' On a No answer, the controls are restored here because fnFormValidCheck does not undo
        ' its own disabling.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' The controls are re-enabled even when DialogResult was set.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
