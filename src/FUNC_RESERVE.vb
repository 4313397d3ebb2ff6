' Handles member reservations: it caches today's pending reservations in dtReserveToday, offers to
' enable outside reservations, opens reservation dialogs, and sends fix, cancel, no-show and
' delete updates to stored procedures on SV_MAIN. Dialog functions return True only on an OK
' result. Update functions return True when the procedure call raises no exception, except
' fnMemberReserveFix, which needs a returned 1. sbCallCancelReason only collects a reason string,
' which fnMemberReserveCancel and fnMemberReserveNoShow accept as strCancelReasonText. Errors go
' to fnErrorReport and are not rethrown.
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON

Module FUNC_RESERVE

    ''' <summary>
    ''' This module-level table is replaced wholesale on each successful sbCheckNewReserve run. It
    ''' starts empty and keeps its previous contents when the popup flag is off or the select
    ''' throws.
    ''' </summary>
    Public dtReserveToday As New DataTable

    Public Sub sbCheckNewReserve()
        If VARS_RESERVE.VARS_RESERVE_POPUP_TF = True Then
            Try
                Dim strReserveUserKey As String = ""
                ' Or evaluates both operands. A zero login user key or the admin permission flag
                ' sends an empty ReserveUserName, and any other login sends VARS_LOGIN_USER_NAME.
                If VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_ADMIN_PERMIT_TF = True Then
                    strReserveUserKey = ""
                Else
                    ' 관리자 또는 로그인된 아이디가 마스터가 아닐 경우 로그인중인 사용자 ID로 설정
                    strReserveUserKey = VARS_LOGIN_USER_NAME
                End If
                ' The start and end strings bound the current local day from 00:00:00 to 23:59:59,
                ' and only the fixed status string 예약중 is requested.
                dtReserveToday = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_RESERVE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                                             New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                                             New SqlClient.SqlParameter("@ReserveStatus", "예약중"),
                                                                             New SqlClient.SqlParameter("@ReserveUserName", strReserveUserKey),
                                                                             New SqlClient.SqlParameter("@StartDate", Now.ToString("yyyy-MM-dd 00:00:00")),
                                                                             New SqlClient.SqlParameter("@EndDate", Now.ToString("yyyy-MM-dd 23:59:59")))
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport("FUNC_RESERVE:sbCheckNewReserve", ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' 외부 예약 체크 
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub sbSetCheckOutReserve()
        Try
            Dim dtCheck As New DataTable

            dtCheck = fnGetExecProcSelect(SV_MAIN, "CS_USER_RESERVE_SELECT_OUTRESERVE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            ' Each row whose OutReserveTF is false prompts on its own, so several such rows ask
            ' more than once. A Yes opens frmConfigReserve with "D" as a modal dialog.
            If dtCheck.Rows.Count > 0 Then
                For Each dr As DataRow In dtCheck.Rows
                    If CBool(dr("OutReserveTF")) = False Then
                        If ShowMsg("외부 예약 기능으로 고객이 예약을 직접 접수할 수 있습니다. 지금 사용해 보시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.Yes Then
                            ' The inner Try reports a failure of the config dialog without leaving
                            ' the loop, so the remaining rows are still checked.
                            Try
                                Dim frmConfig As New frmConfigReserve("D")
                                frmConfig.ShowDialog()
                            Catch ex As Exception
                                FUNC_COMMON.fnErrorReport("FUNC_RESERVE:sbSetCheckOutReserve", ex)
                            End Try
                        End If
                    End If

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:sbSetCheckOutReserve", ex)
        End Try

    End Sub

    Public Sub fnMemberReserveStatus(ByVal OwnerForm As Form, ByVal intMemberKey As Integer)
        ' A key of 0 means no member is selected, and -1 marks a non-member. Both stop with a
        ' warning before any form is created.
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf intMemberKey = -1 Then
            ShowMsg("비회원은 예약 현황을 확인할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmChildSub As New frmMemberReserveStatus
            frmChildSub.intMemberKey = intMemberKey
            frmChildSub.Owner = OwnerForm
            ' Show is modeless, unlike the other dialogs in these files, so this returns at once
            ' and reports no outcome.
            frmChildSub.Show()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberReserveStatus", ex)
        End Try
    End Sub

    Public Function fnMemberReserveAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intMemberReserveKey As Integer) As Boolean
        ' Delegates to the full overload with four empty seed strings for date, phone, user and
        ' room.
        Return fnMemberReserveAdd(OwnerForm, intMemberKey, intMemberReserveKey, "", "", "", "")
    End Function
    Public Function fnMemberReserveAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intMemberReserveKey As Integer, ByVal SeedDate As String, ByVal SeedPhone As String, ByVal SeedUser As String, ByVal SeedRoom As String) As Boolean
        Dim blnResult As Boolean = False
        Try
            Dim frmSub As New frmMemberReserveAdd(intMemberKey, intMemberReserveKey, SeedDate, SeedPhone, SeedUser, SeedRoom)
            Dim result = frmSub.ShowDialog()
            ' DialogResult.No reopens the same form instance modelessly, owned by OwnerForm and
            ' positioned by its own Location. The function still returns False, because only OK
            ' counts as success.
            If result = DialogResult.OK Then
                blnResult = True
            ElseIf result = DialogResult.No Then
                frmSub.StartPosition = FormStartPosition.Manual
                frmSub.Owner = OwnerForm
                frmSub.Show()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberReserveAdd", ex)
        End Try

        Return blnResult
    End Function

    Public Function fnMemberReserveFix(ByVal intMemberReserveKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        Try

            Dim intResult As Integer = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_RESERVE_UPDATE_FIX", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                            New SqlClient.SqlParameter("@ReserveKey", intMemberReserveKey))
            ' A return of 1 is success. A return of -1 shows a warning that only requested
            ' reservations can be confirmed. Any other value returns False with no message.
            If intResult = 1 Then
                blnResult = True
            ElseIf intResult = -1 Then
                ShowMsg("요청 상태인 예약만 확정이 가능합니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberReserveFix", ex)
        End Try

        Return blnResult
    End Function

    Public Function sbCallCancelReason() As String
        Dim strCancelReasonText As String = ""
        Try
            Dim frmChildSub As New frmMemberReserveCancelReason
            ' Cancelling or closing the dialog yields an empty string, so callers cannot tell a
            ' dismissed dialog from an empty reason.
            If frmChildSub.ShowDialog() = DialogResult.OK Then
                strCancelReasonText = frmChildSub.fnGetCancelReasonText
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:sbCallCancelReason", ex)
        End Try

        Return strCancelReasonText
    End Function

    Public Function fnMemberReserveCancel(ByVal intMemberReserveKey As Integer, ByVal strCancelReasonText As String) As Boolean
        Dim blnResult As Boolean = False

        Try
            ' The returned scalar is ignored, so True only means the procedure call completed.
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_RESERVE_UPDATE_CANCEL", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                      New SqlClient.SqlParameter("@ReserveKey", intMemberReserveKey),
                                                                      New SqlClient.SqlParameter("@CancelReasonText", strCancelReasonText))
            blnResult = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberReserveCancel", ex)
        End Try

        Return blnResult
    End Function

    Public Function fnMemberReserveNoShow(ByVal intMemberReserveKey As Integer, ByVal strCancelReasonText As String) As Boolean
        Dim blnResult As Boolean = False

        Try
            ' Works the same way as fnMemberReserveCancel and sends the same parameters, but to
            ' the no-show procedure.
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_RESERVE_UPDATE_NOSHOW", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                      New SqlClient.SqlParameter("@ReserveKey", intMemberReserveKey),
                                                                      New SqlClient.SqlParameter("@CancelReasonText", strCancelReasonText))
            blnResult = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberReserveCancel", ex)
        End Try
        Return blnResult
    End Function

    Public Function fnMemberReserveRemove(ByVal intMemberReserveKey As Integer, ByVal intReserveGroupKey As Integer) As Boolean
        Dim blnResult As Boolean = False
        Try
            Dim intModifyType As Integer = 0
            ' The option dialog appears only when both keys are positive. For example, reservation
            ' 5 with group 0 skips it and sends GroupModifyType 0. If the dialog closes without
            ' OK, the function exits with False before any procedure runs.
            If intMemberReserveKey > 0 And intReserveGroupKey > 0 Then
                Dim frmSub As New frmPlanLoopModifyOption
                Dim result = frmSub.ShowDialog()
                If result = DialogResult.OK Then
                    ' The option form's intSelectType becomes GroupModifyType, telling the
                    ' procedure how the group's reservations are handled.
                    intModifyType = frmSub.intSelectType
                Else
                    Exit Function
                End If
            End If
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_RESERVE_DELETE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                               New SqlClient.SqlParameter("@ReserveGroupKey", intReserveGroupKey),
                                                               New SqlClient.SqlParameter("@ReserveKey", intMemberReserveKey),
                                                               New SqlClient.SqlParameter("@GroupModifyType", intModifyType))
            blnResult = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberReserveRemove", ex)
        End Try

        Return blnResult
    End Function

End Module
