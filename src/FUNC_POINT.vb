' Wraps member point operations: opening the point add or edit dialog, deleting one point history
' row, and resetting a member's points through stored procedures on SV_MAIN. Delete and reset
' write entries to the work log through fnAddWorking after the database call. Delete logs only for
' rows the procedure marks as successful, while reset logs whenever the call does not throw. Each
' function catches its own exception, reports it, and returns False.
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_WORKLOG
'''<summary>
''' [20180613]
''' 포인트 관련 함수 작성
''' </summary>
Module FUNC_POINT

    Public Function fnMemberPointAdd(ByVal frmOwner As Form, ByVal intMemberKey As Integer, ByVal intMemberPointKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            Dim frmMemberSub As New frmMemberPointAdd(intMemberKey, intMemberPointKey)
            ' The dialog is owned by the caller only when the caller is frmMainMdi5 or
            ' frmMemberInfo. From any other form it takes the caller's owner, so it attaches one
            ' level up.
            If frmOwner.Name.Equals("frmMainMdi5") Or frmOwner.Name.Equals("frmMemberInfo") Then
                frmMemberSub.Owner = frmOwner
            Else
                frmMemberSub.Owner = frmOwner.Owner
            End If
            Dim result = frmMemberSub.ShowDialog()
            If result = DialogResult.OK Then
                blnResult = True
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberPointAdd", ex, intMemberPointKey)
        End Try

        Return blnResult
    End Function
    Public Function fnMemberPointRemove(ByVal intMemberKey As Integer, ByVal intMemberPointKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        Try
            Dim blnModify As Boolean = True
            ' Yes sends PointModifyTF as True so the member's current balance changes too. No
            ' deletes only the history row and leaves the balance, as the prompt's second line
            ' explains.
            If ShowMsg("현재 회원에게 적립된 현재 포인트도 변경하시겠습니까?" & vbNewLine &
                       "[아니오]를 선택하면 내역만 삭제되며 현재 포인트는 변경되지 않습니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                blnModify = True
            Else
                blnModify = False
            End If

            Dim DT_MEMBER_POINT_DELETE As DataTable
            DT_MEMBER_POINT_DELETE = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_POINT_DELETE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                  New SqlClient.SqlParameter("@PointKey", intMemberPointKey),
                                                                                  New SqlClient.SqlParameter("@PointModifyTF", blnModify))

            Dim intResult As Integer = 0, intOriPoint As Integer = 0, intMemberPoint As Integer = 0
            ' Each returned row carries Result, OriPoint and MemberPoint. For a row with Result 1,
            ' OriPoint 1200 and MemberPoint 300, the log gets a delete entry showing the formatted
            ' 1200 and an update entry showing 300, labelled changed or unchanged by blnModify.
            ' Rows with any other Result log nothing, and an empty table leaves the function
            ' returning False.
            If DT_MEMBER_POINT_DELETE.Rows.Count > 0 Then
                For Each dr As DataRow In DT_MEMBER_POINT_DELETE.Rows
                    intResult = dr("Result")
                    intOriPoint = dr("OriPoint")
                    intMemberPoint = dr("MemberPoint")

                    If intResult = 1 Then
                        blnResult = True
                        fnAddWorking(WORK_DELETE, "회원 포인트 삭제(" & RiverControl.RcUserLib.fnFormatComma(intOriPoint) & ")", intMemberKey)
                        If blnModify Then
                            fnAddWorking(WORK_UPDATE, "현재 포인트 변경(" & RiverControl.RcUserLib.fnFormatComma(intMemberPoint) & ")", intMemberKey)
                        Else
                            fnAddWorking(WORK_UPDATE, "현재 포인트 미변경(" & RiverControl.RcUserLib.fnFormatComma(intMemberPoint) & ")", intMemberKey)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberPointRemove", ex, intMemberPointKey)
        End Try

        Return blnResult
    End Function
    Public Function fnMemberPointInit(ByVal intMemberKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        Try
            ' The procedure's scalar result is not inspected. Both the True result and the
            ' WORK_RUN log entry depend only on the call not throwing.
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_POINT_UPDATE_INIT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                  New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            blnResult = True
            fnAddWorking(WORK_RUN, "회원 포인트 초기화", intMemberKey)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_RESERVE:fnMemberPointInit", ex)
        End Try

        Return blnResult
    End Function

End Module
