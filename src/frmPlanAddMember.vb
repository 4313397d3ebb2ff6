' Lists the logged-in user's plans between the two picked dates, sorted by plan time, and adds
' intMemberKey to the plan the user selects. Load and the search button both rebuild the list
' through UpdateList_Plan, and double-click and OK both go through sbPlanMemberAdd. Adding reads
' the plan's member list and refuses a member already on it, then inserts, writes a work-log entry
' and closes with OK; a failure is reported and leaves the dialog open.
Imports System.Data.SqlClient

''' <summary>
''' Adds the member given in intMemberKey to a plan picked from the plans of a date range. OK means
''' the member was added.
''' </summary>
Public Class frmPlanAddMember
    Public intMemberKey As Integer = 0

    Private Sub frmPlanAddMember_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpStartDate.Value = Now.Date
        dtpEndDate.Value = Now.Date.AddMonths(1)
        UpdateList_Plan()
    End Sub

    Private Sub UpdateList_Plan()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The start date is sent at 00:00:00 and the end date at 23:59:59, so plans on the end
            ' day itself are included whatever time the pickers hold.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@StartDate", dtpStartDate.Value.ToString("yyyy-MM-dd 00:00:00")),
                                            New SqlParameter("@EndDate", dtpEndDate.Value.ToString("yyyy-MM-dd 23:59:59")))
            lvPlan.BeginUpdate()
            lvPlan.Items.Clear()
            ' Rows are sorted by PlanDate here, so the list runs from earliest to latest whatever
            ' order the procedure returns.
            For Each dr As DataRow In dt.Select("", "PlanDate")
                With lvPlan.Items.Add(CDate(dr("PlanDate")).ToString("yyyy-MM-dd HH:mm"))
                    ' The tag wraps the whole row so the selected item's PlanKey can be read back
                    ' when a member is added.
                    .Tag = New RiverControl.RcCode("", dr)
                    .SubItems.Add(dr("PlanTitle").ToString)
                    .SubItems.Add(dr("PlanPlace").ToString)
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPlan.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        UpdateList_Plan()
    End Sub

    Private Sub lvPlan_DoubleClick(sender As Object, e As EventArgs) Handles lvPlan.DoubleClick
        sbPlanMemberAdd()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbPlanMemberAdd()
    End Sub

    Private Sub sbPlanMemberAdd()
        If lvPlan.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 추가할 일정을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intPlanKey As Integer = CInt(lvPlan.fnSelectKey("PlanKey"))
            ' A plan lists each member once.
            Dim dtJoin As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@PlanKey", intPlanKey))
            ' The check runs on the returned member rows: a match stops here with a warning and
            ' nothing is inserted.
            If dtJoin.Select("MemberKey = " & intMemberKey).Length > 0 Then
                FUNC_MSGBOX.ShowMsg("이미 이 일정에 추가된 회원입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' The scalar result is not inspected; the add counts as done when the call returns
            ' without an exception.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_INSERT",
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PlanKey", intPlanKey),
                                       New SqlParameter("@MemberKey", intMemberKey))
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "일정 회원 추가", intMemberKey, 0, 0, 0, False)
            ' Reached only after the insert and the log entry succeed; an exception skips it and
            ' the dialog stays open.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
