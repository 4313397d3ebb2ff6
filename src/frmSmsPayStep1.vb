Imports RiverControl

''' <summary>
''' Balance top-up, step 1: the amount (VAT included). FUNC_PAY reads fnGetPayPrice after OK.
''' </summary>
Public Class frmSmsPayStep1
    Inherits frm00ShowDialog

    Dim intPayPrice As Integer = 0

    Private Sub frmSmsPayStep1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboPayPrice.Items.Add(New RcCode("금액 선택", 0))
        For Each intPrice As Integer In {10000, 30000, 50000, 100000, 200000, 300000, 500000, 1000000}
            cboPayPrice.Items.Add(New RcCode(RcUserLib.fnFormatComma(CStr(intPrice)) & "원", intPrice))
        Next
        ' Setting index 0 raises SelectedIndexChanged, which shows "0원".
        cboPayPrice.SelectedIndex = 0
    End Sub

    Public Function fnGetPayPrice() As Integer
        Return intPayPrice
    End Function

    Private Sub cboPayPrice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayPrice.SelectedIndexChanged
        ' The combo key is the price in won.
        intPayPrice = cboPayPrice.fnGetSelectedKey()
        txtPayPrice.Text = RcUserLib.fnFormatComma(CStr(intPayPrice)) & "원 (VAT포함)"
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If intPayPrice <= 0 Then
            FUNC_MSGBOX.ShowMsg("충전 금액을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
