''' <summary>
''' Asks for the memo of a room in use. The caller reads fnGetMemo after OK.
''' </summary>
Public Class frmInstallSaleMemoInput
    Public Function fnGetMemo() As String
        Return txtMemo.Text
    End Function

    Private Sub frmInstallSaleMemoInput_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtMemo.Focus()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
