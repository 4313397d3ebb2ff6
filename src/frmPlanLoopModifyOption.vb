''' <summary>
''' btnSelectThis, btnSelectAfter and btnSelectAll store 1, 2 or 3 in intSelectType and close the
''' dialog with DialogResult.OK; if the dialog closes any other way, intSelectType keeps its prior
''' value, 0 by default.
''' </summary>
Public Class frmPlanLoopModifyOption
    Property intSelectType As Integer = 0 ' 이 일정만, 이 후 일정, 모든 일정

    Private Sub btnSelectThis_Click(sender As Object, e As EventArgs) Handles btnSelectThis.Click
        intSelectType = 1
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnSelectAfter_Click(sender As Object, e As EventArgs) Handles btnSelectAfter.Click
        intSelectType = 2
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        intSelectType = 3
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
