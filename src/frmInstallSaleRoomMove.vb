' Dialog that lists rooms in a combo box filled by FUNC_COMBO; after OK, the caller reads the
' selected room's key through fnGetRoomKey.
Imports RiverControl

Public Class frmInstallSaleRoomMove


    Private Sub frmInstallSaleRoomMove_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call FUNC_COMBO.fnSetAutoComboReserveRoom(cboRoomName, "")
    End Sub


    Public Function fnGetRoomKey() As Integer
        fnGetRoomKey = cboRoomName.fnGetSelectedKey
    End Function


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
