''' <summary>
''' Keypad dialog that builds a telephone number in a text box: each digit button appends its digit
''' to the end, and the delete button removes the last character. The OK button rejects an empty
''' entry with a warning and leaves the dialog open. Otherwise it sets DialogResult to OK, which
''' closes the form when it is shown modally. The caller then reads the number through fnGetTelNum.
''' </summary>
Public Class frmCallKeyIn
    Private Sub frmCallKeyIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Returns the text box content unchanged, so the result is empty if nothing was entered.
    ''' </summary>
    Public Function fnGetTelNum() As String
        Return txtTelNum.Text
    End Function

    Private Sub btnNum0_Click(sender As Object, e As EventArgs) Handles btnNum0.Click
        txtTelNum.AppendText("0")
    End Sub

    Private Sub btnNum1_Click(sender As Object, e As EventArgs) Handles btnNum1.Click
        txtTelNum.AppendText("1")
    End Sub

    Private Sub btnNum2_Click(sender As Object, e As EventArgs) Handles btnNum2.Click
        txtTelNum.AppendText("2")
    End Sub

    Private Sub btnNum3_Click(sender As Object, e As EventArgs) Handles btnNum3.Click
        txtTelNum.AppendText("3")
    End Sub

    Private Sub btnNum4_Click(sender As Object, e As EventArgs) Handles btnNum4.Click
        txtTelNum.AppendText("4")
    End Sub

    Private Sub btnNum5_Click(sender As Object, e As EventArgs) Handles btnNum5.Click
        txtTelNum.AppendText("5")
    End Sub

    Private Sub btnNum6_Click(sender As Object, e As EventArgs) Handles btnNum6.Click
        txtTelNum.AppendText("6")
    End Sub

    Private Sub btnNum7_Click(sender As Object, e As EventArgs) Handles btnNum7.Click
        txtTelNum.AppendText("7")
    End Sub

    Private Sub btnNum8_Click(sender As Object, e As EventArgs) Handles btnNum8.Click
        txtTelNum.AppendText("8")
    End Sub

    Private Sub btnNum9_Click(sender As Object, e As EventArgs) Handles btnNum9.Click
        txtTelNum.AppendText("9")
    End Sub

    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        ' On an empty box, Substring(0, -1) would throw; otherwise "123" becomes "12".
        If txtTelNum.Text.Length > 0 Then
            txtTelNum.Text = txtTelNum.Text.Substring(0, txtTelNum.Text.Length - 1)
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If txtTelNum.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("전화번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ' Returning before DialogResult is set keeps the dialog open for further input.
            Return
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
