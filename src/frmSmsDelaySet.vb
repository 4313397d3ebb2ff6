''' <summary>
''' Dialog for choosing a batch size (100, 200 or 300) and a delay (5, 10 or 20 minutes). Load fills
''' both combo boxes with label/value pairs; after OK closes it, the caller reads the chosen numbers
''' through the two getters.
''' </summary>
Public Class frmSmsDelaySet
    Private Sub frmSmsDelaySet_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cboDelayCount.Items.Add(New RiverControl.RcCode("100건 마다", 100))
        cboDelayCount.Items.Add(New RiverControl.RcCode("200건 마다", 200))
        cboDelayCount.Items.Add(New RiverControl.RcCode("300건 마다", 300))

        ' Index 0 makes the first entry (100) the default.
        cboDelayCount.SelectedIndex = 0


        cboDelayMinute.Items.Add(New RiverControl.RcCode("5분씩 지연", 5))
        cboDelayMinute.Items.Add(New RiverControl.RcCode("10분씩 지연", 10))
        cboDelayMinute.Items.Add(New RiverControl.RcCode("20분씩 지연", 20))

        cboDelayMinute.SelectedIndex = 0

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' When the form is shown with ShowDialog, setting DialogResult closes it and returns OK.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Public Function fnGetDelayCount() As Integer
        Return RiverControl.RcCode.fnGetComboValue(cboDelayCount)
    End Function

    Public Function fnGetDelayMinute() As Integer
        Return RiverControl.RcCode.fnGetComboValue(cboDelayMinute)
    End Function
End Class
