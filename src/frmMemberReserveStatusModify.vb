''' <summary>
''' Lets the user change the currently selected member reservation to confirmed, cancelled or
''' no-show. The caller sets intMemberKey and intReserveKey before showing the form. Each button
''' first checks that a reservation is selected and that the user has edit permission. It then calls
''' the matching status function and records the action in the work log with both keys. Finally it
''' sets DialogResult to OK, which closes the form when it is shown modally. Cancel and no-show
''' first ask for a reason, and they go no further if the reason is empty.
''' </summary>
Public Class frmMemberReserveStatusModify
    ''' <summary>
    ''' The form only passes this key to the work log and never validates it.
    ''' </summary>
    Property intMemberKey As Integer = 0
    ''' <summary>
    ''' Zero means nothing is selected, and all three buttons refuse to act on it.
    ''' </summary>
    Property intReserveKey As Integer = 0

    ''' <summary>
    ''' Cancel and no-show share this field, so it holds whichever reason was entered last.
    ''' </summary>
    Private strCancelReasonText As String = ""

    Private Sub frmMemberReserveStatusModify_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnStatusFix_Click(sender As Object, e As EventArgs) Handles btnStatusFix.Click
        '예약 상태를 확정으로 변경합니다.
        If intReserveKey = 0 Then
            Call ShowMsg("확정할 예약 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        '정보수정 권한이 없으면 실행 불가
        If VARS_PERMIT_INFO_ADD_TF = False Then
            Call ShowMsg("정보를 수정할 권한이 없습니다.", vbExclamation)
            Exit Sub
        End If

        ' The log entry and the OK result happen only on success, so a failed update leaves the
        ' dialog open.
        If fnMemberReserveFix(intReserveKey) = True Then
            Call fnAddWorking(WORK_RUN, "회원 예약 확정", intMemberKey, 0, intReserveKey, 0, False)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnStatusCencel_Click(sender As Object, e As EventArgs) Handles btnStatusCencel.Click
        If intReserveKey = 0 Then
            Call ShowMsg("취소할 예약 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        '정보수정 권한이 없으면 실행 불가
        If VARS_PERMIT_INFO_ADD_TF = False Then
            Call ShowMsg("정보를 수정할 권한이 없습니다.", vbExclamation)
            Exit Sub
        End If

        strCancelReasonText = sbCallCancelReason()

        ' An empty reason is treated as the user backing out, so nothing is changed or logged.
        If strCancelReasonText.Length > 0 Then
            If fnMemberReserveCancel(intReserveKey, strCancelReasonText) = True Then
                Call fnAddWorking(WORK_RUN, "회원 예약 취소", intMemberKey, 0, intReserveKey, 0, False)

                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub btnStatusNoShow_Click(sender As Object, e As EventArgs) Handles btnStatusNoShow.Click
        If intReserveKey = 0 Then
            Call ShowMsg("부도 처리할 예약 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        '정보수정 권한이 없으면 실행 불가
        If VARS_PERMIT_INFO_ADD_TF = False Then
            Call ShowMsg("정보를 수정할 권한이 없습니다.", vbExclamation)
            Exit Sub
        End If

        ' No-show uses the same reason prompt as cancellation.
        strCancelReasonText = sbCallCancelReason()

        If strCancelReasonText.Length > 0 Then
            If fnMemberReserveNoShow(intReserveKey, strCancelReasonText) = True Then
                Call fnAddWorking(WORK_RUN, "회원 예약 부도", intMemberKey, 0, intReserveKey, 0, False)

                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

End Class
