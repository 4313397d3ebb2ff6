''' <summary>
''' Presents a menu of add-on services where each button and its matching label share one click
''' handler. Three entries open web pages through the shared library, one starts the gift-sending
''' flow, and two open the same store contact dialog with identical arguments. The gift entry is
''' visible only if the gift-shop flag is true when the form loads. An OK from a contact dialog sets
''' this form's DialogResult to OK, which closes it when it was shown modally.
''' </summary>
Public Class frmServiceList
    Private Sub frmServiceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The flag is read only at load, so later changes to it do not show or hide the entry.
        Me.lblService3Friends.Visible = FUNC_GIFT.VARS_GIFTSHOP_USE_TF
        Me.btnService3Friends.Visible = FUNC_GIFT.VARS_GIFTSHOP_USE_TF
    End Sub

    Private Sub btnService3Friends_Click(sender As Object, e As EventArgs) Handles btnService3Friends.Click, lblService3Friends.Click
        FUNC_GIFT.sbSendGift(0, "", "", -1)
    End Sub


    Private Sub btnServiceInnoPay_Click(sender As Object, e As EventArgs) Handles btnServiceInnoPay.Click, lblServiceInnoPay.Click
        Call RiverControl.RcUserLib.fnShowWebPage("https://www.vendor.example/innopay.aspx")
    End Sub
    Private Sub btnServiceKsNet_Click(sender As Object, e As EventArgs) Handles btnServiceKsNet.Click, lblServiceKsNet.Click
        Call RiverControl.RcUserLib.fnShowWebPage("https://www.vendor.example/payments.aspx")
    End Sub
    Private Sub btnServiceInternet_Click(sender As Object, e As EventArgs) Handles btnServiceInternet.Click, lblServiceInternet.Click
        Try
            Using fc As New RiverControl.frmStoreContactAdd(1, 15, VARS.VARS_LOGIN_USER_KEY, Me.Icon)
                If fc.ShowDialog() = DialogResult.OK Then
                    Me.DialogResult = DialogResult.OK
                End If
            End Using
        Catch ex As Exception
            ' An error while creating or showing the dialog is shown to the user, and this form's
            ' result is left unchanged.
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub btnServiceRecordOn_Click(sender As Object, e As EventArgs) Handles btnServiceRecordOn.Click, lblServiceRecordOn.Click
        Try
            Using fc As New RiverControl.frmStoreContactAdd(1, 15, VARS.VARS_LOGIN_USER_KEY, Me.Icon)
                If fc.ShowDialog() = DialogResult.OK Then
                    Me.DialogResult = DialogResult.OK
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub btnServiceInsurance_Click(sender As Object, e As EventArgs) Handles btnServiceInsurance.Click, lblServiceInsurance.Click
        Call RiverControl.RcUserLib.fnShowWebPage("https://www.imet.kr/csid/")
    End Sub
End Class
