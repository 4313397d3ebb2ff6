' Loads the logged-in user's plans into the shared dtPlanToday table, which other code reads after
' sbCheckNewPlan runs.
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_COMMON
Imports RenriLia.VARS
Imports System.Data.SqlClient

Module FUNC_PLAN
    Public dtPlanToday As New DataTable

    Public Sub sbCheckNewPlan()
        Try
            ' Window runs from today 00:00:00 to tomorrow 23:59:59, two calendar days; on error
            ' dtPlanToday keeps its previous contents.
            dtPlanToday = fnGetExecProcSelect(SV_MAIN, "CS_USER_PLAN_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY), New SqlParameter("@StartDate", Now.ToString("yyyy-MM-dd 00:00:00")), New SqlParameter("@EndDate", (Now.AddDays(1)).ToString("yyyy-MM-dd 23:59:59")))
        Catch ex As Exception
            fnErrorReport("FUNC_PLAN:sbCheckNewPlan", ex)
        End Try
    End Sub

End Module
