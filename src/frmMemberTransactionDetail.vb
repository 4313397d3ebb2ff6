' Lists the payment rows of one transaction for a member, and lets the user edit or delete a
' selected payment. On load, update_list fetches the rows with the logged-in user key and
' intTransactionKey, so both properties must be set before the form is shown. Selecting a row
' stores its PaymentKey in intPaymentKey, which both actions check. After a successful edit or
' delete, the key is reset to 0 and the list is reloaded.
Imports RiverControl
Public Class frmMemberTransactionDetail
    Public Property intMemberKey As Integer = 0
    Public Property intTransactionKey As Integer = 0
    ''' <summary>
    ''' Zero means no row is selected, and both the modify and remove actions refuse to run while it
    ''' is zero.
    ''' </summary>
    Private intPaymentKey As Integer = 0
    Private Sub frmMemberTransactionDetail_Load(sender As Object, e As EventArgs) Handles Me.Load
        update_list()
    End Sub

    Private Sub update_list()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@TransactionKey", intTransactionKey))
            ' BeginUpdate is paired with EndUpdate in Finally, so redrawing resumes even if the
            ' query or a row throws.
            lvReservePay.BeginUpdate()
            lvReservePay.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvReservePay.Items.Add("", 0)
                    ' Without this, the per-subitem colours set below would be ignored in favour
                    ' of the item's own style.
                    lvi.UseItemStyleForSubItems = False
                    ' Keeping the whole row in Tag lets later code read its columns from the
                    ' selected item.
                    lvi.Tag = New RcCode("", dr)
                    ' Refund rows get the refund suffix and an orange-red colour. Only a refund
                    ' whose TransactionKey equals this form's transaction also gets the "└"
                    ' prefix, marking it as nested under this transaction.
                    If CBool(dr("RefundTF")) Then
                        If intTransactionKey = dr("TransactionKey") Then
                            lvi.Text = "└" & dr("ProductName").ToString & " 환불"
                            lvi.ForeColor = Color.OrangeRed
                        Else
                            lvi.Text = dr("ProductName").ToString & " 환불"
                            lvi.ForeColor = Color.OrangeRed
                        End If
                    Else
                        lvi.Text = dr("ProductName").ToString
                    End If

                    lvi.SubItems.Add(dr("OptionName").ToString)
                    lvi.SubItems.Add(dr("PayCount").ToString)
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed
                    lvi = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvReservePay.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnPayModify_Click(sender As Object, e As EventArgs) Handles btnPayModify.Click
        sbMemberPaymentModify()
    End Sub

    Private Sub lvReservePay_DoubleClick(sender As Object, e As EventArgs) Handles lvReservePay.DoubleClick
        sbMemberPaymentModify()
    End Sub

    Private Sub sbMemberPaymentModify()
        If intPaymentKey = 0 Then
            ShowMsg("수정할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The selection is cleared and the list reloaded only on success; on failure the selected
        ' key is kept.
        If FUNC_MEMBER.fnMemberPaymentModify(ParentForm, intMemberKey, intPaymentKey) Then
            intPaymentKey = 0
            update_list()
        End If
    End Sub

    Private Sub btnPayRemove_Click(sender As Object, e As EventArgs) Handles btnPayRemove.Click
        If intPaymentKey = 0 Then
            ShowMsg("삭제할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Either No aborts the delete. The first prompt warns that points earned at sale must be
        ' removed separately, and the second is a final confirmation.
        If ShowMsg("판매시 적립된 포인트는 별도로 삭제를 하여야합니다." & vbCrLf & "계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Return
        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Return

        If FUNC_MEMBER.fnMemberPaymentRemove(intMemberKey, intPaymentKey) Then
            intPaymentKey = 0
            update_list()
        End If
    End Sub

    Private Sub lvReservePay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvReservePay.SelectedIndexChanged
        ' Overwritten on every selection change, so the actions act on the most recently selected
        ' row's key.
        intPaymentKey = CInt(lvReservePay.fnSelectKey("PaymentKey"))
    End Sub
End Class
