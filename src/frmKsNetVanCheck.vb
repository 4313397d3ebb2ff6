''' <summary>
''' Asks which card terminal the shop uses now. fnGetVanDiv: 0 none, 1 another VAN, 2 KSNET
''' (frmConfigService stops the sign-up on 2).
''' </summary>
Public Class frmKsNetVanCheck
    Inherits frm00ShowDialog

    Dim intVanDiv As Integer = -1

    Public Function fnGetVanDiv() As Integer
        Return intVanDiv
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If rdoVanDiv0.Checked Then
            intVanDiv = 0
        ElseIf rdoVanDiv1.Checked Then
            intVanDiv = 1
        ElseIf rdoVanDiv2.Checked Then
            intVanDiv = 2
        Else
            FUNC_MSGBOX.ShowMsg("사용 중인 카드 단말기를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
