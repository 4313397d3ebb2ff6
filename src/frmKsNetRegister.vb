''' <summary>
''' Asks the business kind for the card terminal sign-up. fnGetComDiv: 0 sole trader
''' (frmKsNetRegComDiv1), 1 corporation (frmKsNetRegComDiv2).
''' </summary>
Public Class frmKsNetRegister
    Inherits frm00ShowDialog

    Dim intComDiv As Integer = -1

    Public Function fnGetComDiv() As Integer
        Return intComDiv
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If rdoComDiv0.Checked Then
            intComDiv = 0
        ElseIf rdoComDiv1.Checked Then
            intComDiv = 1
        Else
            FUNC_MSGBOX.ShowMsg("사업자 구분을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
