' Tracks which row is selected in five list views on the member status control. The secede,
' payment-secede and payment-re lists all write the one shared field intMemberKey, so the list
' changed most recently sets its value. The registration-reason and advertising-channel lists each
' read their own key from the selected item's Tag and pass it to a chart-update method. Every
' lookup runs inside a Try block that reports failures through fnErrorReport with the control's
' Text.
Partial Public Class ucStatusMember
    Inherits uc00UserControl

    Private Sub lvSecede_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStatusMemberSecede.SelectedIndexChanged
        If lvStatusMemberSecede.SelectedItems.Count = 0 Then
            ' Zero means no member is selected, and it also wipes a key that another member list
            ' set.
            intMemberKey = 0
        Else
            Try
                ' Only the first selected item counts; if the lookup or CInt fails, no assignment
                ' happens and intMemberKey keeps its previous value.
                intMemberKey = CInt(RiverControl.RcCode.fnCtype(lvStatusMemberSecede.SelectedItems(0).Tag).fnCodeRow("MemberKey"))
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Follows the secede handler exactly and writes the same shared field.
    ''' </summary>
    Private Sub lvStatusPaymentSecede_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStatusPaymentSecede.SelectedIndexChanged
        If lvStatusPaymentSecede.SelectedItems.Count = 0 Then
            intMemberKey = 0
        Else
            Try
                intMemberKey = CInt(RiverControl.RcCode.fnCtype(lvStatusPaymentSecede.SelectedItems(0).Tag).fnCodeRow("MemberKey"))
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub lvStatusPaymentRe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStatusPaymentRe.SelectedIndexChanged
        If lvStatusPaymentRe.SelectedItems.Count = 0 Then
            intMemberKey = 0
        Else
            Try
                intMemberKey = CInt(RiverControl.RcCode.fnCtype(lvStatusPaymentRe.SelectedItems(0).Tag).fnCodeRow("MemberKey"))
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    Private Sub lvRegReason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStatusRegReason.SelectedIndexChanged
        ' Unlike the member lists, an empty selection changes nothing here and leaves the chart as
        ' it was.
        If Not (lvStatusRegReason.SelectedItems.Count = 0) Then
            Try
                Dim RegReasonKey As Integer = CInt(RiverControl.RcCode.fnCtype(lvStatusRegReason.SelectedItems(0).Tag).fnCodeRow("RegReasonKey"))
                ' The chart is refreshed only after the key converts; a conversion failure skips
                ' the refresh.
                UpdateList_RegReason_Chart(RegReasonKey)
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub lvAdverChannel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStatusAdverChannel.SelectedIndexChanged
        If Not (lvStatusAdverChannel.SelectedItems.Count = 0) Then
            Try
                Dim AdverChannelKey As Integer = CInt(RiverControl.RcCode.fnCtype(lvStatusAdverChannel.SelectedItems(0).Tag).fnCodeRow("AdverChannelKey"))
                ' Like the reason chart, this is skipped whenever the key lookup throws.
                UpdateList_AdverChannel_Chart(AdverChannelKey)
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

End Class
