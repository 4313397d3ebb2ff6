''' <summary>
''' Offers four print choices as buttons; each button stores its number, 1 to 4, and sets
''' DialogResult to OK, which closes a modal dialog so the caller can then read the choice through
''' fnGetPrintType.
''' </summary>
Public Class frmStaffPrint
    ''' <summary>
    ''' Stays 0 if the form closes without any of the four buttons being clicked.
    ''' </summary>
    Private intPrintType As Integer = 0
    Public Function fnGetPrintType() As Integer
        Return intPrintType
    End Function

    Private Sub btnPrintType1_Click(sender As Object, e As EventArgs) Handles btnPrintType1.Click
        intPrintType = 1
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnPrintType2_Click(sender As Object, e As EventArgs) Handles btnPrintType2.Click
        intPrintType = 2
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnPrintType3_Click(sender As Object, e As EventArgs) Handles btnPrintType3.Click
        intPrintType = 3
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnPrintType4_Click(sender As Object, e As EventArgs) Handles btnPrintType4.Click
        intPrintType = 4
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
