''' <summary>
''' First window of the card terminal sign-up in frmConfigService: tells the steps. OK goes on.
''' </summary>
Public Class frmKsNetPreview
    Inherits frm00ShowDialog

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
