''' <summary>
''' Search closes the dialog with OK and new closes it with Yes, letting callers branch.
''' </summary>
Public Class frmMemberReserveAddMemberDiv

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub
End Class
