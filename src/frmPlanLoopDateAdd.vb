''' <summary>
''' Truncates dtpSeedDate (the current time unless the caller sets it first) to midnight on load and
''' shows it in dtpStartDate; the OK button closes with DialogResult.OK.
''' </summary>
Public Class frmPlanLoopDateAdd
    Property dtpSeedDate As DateTime = Now
    Private Sub frmPlanLoopDateAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpSeedDate = New DateTime(dtpSeedDate.Year, dtpSeedDate.Month, dtpSeedDate.Day, 0, 0, 0)
        dtpStartDate.Value = dtpSeedDate
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub


End Class
