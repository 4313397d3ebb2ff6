''' <summary>
''' Shows an 80 by 80 form at the screen's top-left corner; its button brings the main frmAppPoint
''' form forward and hides this one.
''' </summary>
Public Class frmAppPointMinButton
    Inherits RenriLia.frm00ShowDialog

    Private Sub frmAppPointMinButton_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Size = New Size(80, 80)
        Me.SetDesktopLocation(0, 0)

    End Sub

    Private Sub btnOpenMain_Click(sender As Object, e As EventArgs) Handles btnOpenMain.Click
        VARS_FORM.frmAppPoint.Show()
        VARS_FORM.frmAppPoint.Activate()
        Me.Hide()
    End Sub
End Class
