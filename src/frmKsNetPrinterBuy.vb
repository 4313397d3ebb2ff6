' Lets the user pick a purchase option from a combo box whose key for each entry is its price.
' Each selection stores that price and label and displays the price. OK closes the dialog only
' when a non-zero option is chosen, after which the caller reads the choice through fnGetPayPrice
' and fnGetPayOption.
Imports RiverControl

Public Class frmKsNetPrinterBuy

    Private intPayPrice As Integer = 0
    Private strPayOption As String = ""

    Private Sub frmConfigSmsRecharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Key 0 marks the placeholder entry, which fnFormValidCheck rejects.
        cboOptionDiv.Items.Add(New RcCode("옵션 선택", 0))
        cboOptionDiv.Items.Add(New RcCode("자가 설치 (택배 배송)", 220000))

        cboOptionDiv.SelectedIndex = 0

    End Sub

    Public Function fnGetPayPrice() As Integer
        Return intPayPrice
    End Function

    Public Function fnGetPayOption() As String
        Return strPayOption
    End Function

    Private Function fnFormValidCheck() As Boolean

        ' Controls stay disabled after this returns; btnOk_Click re-enables them on failure, and
        ' its Finally block re-enables them on success.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If cboOptionDiv.fnGetSelectedKey() = 0 Then
            FUNC_MSGBOX.ShowMsg("옵션을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Setting DialogResult closes a modal dialog with OK; the Finally block below still
            ' runs.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboOptionDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOptionDiv.SelectedIndexChanged

        ' Choosing the self-install entry gives 220000 here, passed through fnFormatComma with the
        ' 원 suffix for display.
        intPayPrice = cboOptionDiv.fnGetSelectedKey()
        strPayOption = cboOptionDiv.fnGetSelectedText()

        txtPayPrice.Text = RcUserLib.fnFormatComma(CStr(intPayPrice)) & "원"

    End Sub
End Class
