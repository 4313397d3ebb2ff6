' Opens the self-attendance dialog for clock-in or clock-out. Each function first queries today's
' attendance for the logged-in staff member over a 00:00:00 to 23:59:59 window. The dialog opens
' only when no record of the matching type exists. Type 0 is clock-in and type 1 is clock-out, and
' the same number is passed to frmStaffAttendAddSelf.
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_WORKLOG
Imports RenriLia.VARS
Imports System.Data.SqlClient

Module FUNC_STAFF
    '출근 입력
    Public Function fnStaffAttendAddSelf() As Boolean
        ' Never set to True, so the function returns False on every path.
        Dim blnReturn As Boolean = False
        Try
            Dim dtmStart As New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
            Dim dtmEnd As New DateTime(Now.Year, Now.Month, Now.Day, 23, 59, 59)
            Dim dtAttend As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_LOGINUSER_ATTEND_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY), New SqlParameter("@StartDate", dtmStart), New SqlParameter("@EndDate", dtmEnd))
            Dim blnCheck As Boolean = True
            If dtAttend.Rows.Count > 0 Then
                For Each drAttend As DataRow In dtAttend.Rows
                    ' Any single type-0 record today blocks a second clock-in prompt; an empty
                    ' result leaves the check open.
                    If CInt(drAttend("AttendType")) = 0 Then
                        blnCheck = False
                    End If
                Next
            End If
            If blnCheck Then
                ' Opened in clock-in mode; the dialog's result is not read.
                Dim frmAdd As New frmStaffAttendAddSelf(0)
                frmAdd.ShowDialog()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_STAFF:fnStaffAttendAddSelf", ex)
        End Try
        Return blnReturn
    End Function

    '퇴근 입력
    Public Function fnStaffAttendAddLogout() As Boolean
        Dim blnReturn As Boolean = False
        Try
            Dim dtmStart As New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
            Dim dtmEnd As New DateTime(Now.Year, Now.Month, Now.Day, 23, 59, 59)
            Dim dtAttend As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_LOGINUSER_ATTEND_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY), New SqlParameter("@StartDate", dtmStart), New SqlParameter("@EndDate", dtmEnd))
            Dim blnCheck As Boolean = True
            If dtAttend.Rows.Count > 0 Then
                For Each drAttend As DataRow In dtAttend.Rows
                    ' Only an existing type-1 record blocks the prompt, so clock-out is offered
                    ' even when no clock-in exists today.
                    If CInt(drAttend("AttendType")) = 1 Then
                        blnCheck = False
                    End If
                Next
            End If
            If blnCheck Then
                ' Opened in clock-out mode, the same form as clock-in with argument 1.
                Dim frmAdd As New frmStaffAttendAddSelf(1)
                frmAdd.ShowDialog()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_STAFF:fnStaffAttendAddSelf", ex)
        End Try
        ' Returns False on every path, like fnStaffAttendAddSelf.
        Return blnReturn
    End Function

End Module
