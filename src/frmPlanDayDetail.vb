' Shows every plan for one chosen day in a list view and lets the user edit or delete the selected
' plan. The caller sets the public date, filter and keyword properties before the form loads; Load
' then calls UpdateList_Plan, which queries the day's plans and rebuilds the list. Selecting a row
' stores its PlanKey in intPlanKey, and both the edit and delete paths read that key, then refresh
' the list and call sbCheckNewPlan after a change.
Imports System.Data.SqlClient
Public Class frmPlanDayDetail

    Public Property dtpPlanDate As Date = Now '일정날짜
    Public Property blnShareTF As Boolean = True '공유포함
    Public Property blnMemberTF As Boolean = True '관련포함
    Public Property blnCompleteTF As Boolean = True '완료포함
    Public Property strSearchKeyword As String = ""
    ''' <summary>
    ''' Key of the selected plan; 0 means nothing is selected, and both the edit and delete paths
    ''' stop early with a warning in that case.
    ''' </summary>
    Private intPlanKey As Integer = 0

    Private Sub frmPlanDayDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtPlanTitle.Text = String.Format("{0} 일정 더보기", dtpPlanDate.ToString("yyyy년 MM월 dd일"))
        UpdateList_Plan()

    End Sub

    Private Sub UpdateList_Plan()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The day is bounded as a string range, so for 2024-03-05 the procedure gets
            ' "2024-03-05 00:00:00" to "2024-03-05 23:59:59".
            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_PLAN_SELECT", New SqlParameter() _
                   {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                    , New SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY) _
                    , New SqlParameter("@StartDate", dtpPlanDate.ToString("yyyy-MM-dd 00:00:00")) _
                    , New SqlParameter("@EndDate", dtpPlanDate.ToString("yyyy-MM-dd 23:59:59")) _
                    , New SqlParameter("@MemberTF", blnMemberTF) _
                    , New SqlParameter("@CompleteTF", blnCompleteTF) _
                    , New SqlParameter("@Keyword", strSearchKeyword) _
                    })

            ' BeginUpdate holds back repainting while the list is cleared and refilled; the
            ' Finally block always calls the matching EndUpdate.
            lvPlan.BeginUpdate()
            lvPlan.Items.Clear()

            Dim getbackcolor As Color = Color.White
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' When blnShareTF is True, only rows whose LoginKey equals the current login
                    ' user's key are listed; when it is False, every returned row is listed.
                    If (blnShareTF = False) Or (VARS_LOGIN_LOGINUSER_KEY = CInt(dr("LoginKey"))) Then
                        ' PlanBackColor codes 0 to 4 map to white and four pale tints, applied
                        ' only to the title cell.
                        Select Case CInt(dr("PlanBackColor"))
                            Case 0
                                getbackcolor = Color.White
                            Case 1
                                getbackcolor = Color.FromArgb(254, 250, 203)
                            Case 2
                                getbackcolor = Color.FromArgb(230, 255, 230)
                            Case 3
                                getbackcolor = Color.FromArgb(255, 230, 245)
                            Case 4
                                getbackcolor = Color.FromArgb(230, 255, 255)
                        End Select
                        With lvPlan.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            ' The whole DataRow is kept in the item's Tag as an RcCode.
                            .Tag = New RiverControl.RcCode("", dr)

                            ' All-day plans show a label instead of a time; otherwise PlanDate is
                            ' shown as HH:mm, e.g. 14:30.
                            If dr("DayAllTF") Then
                                .Text = "종일"
                            Else
                                .Text = RiverControl.RcUserLib.fnFormatDateTime(dr("PlanDate"), "HH:mm")
                            End If
                            .SubItems.Add(dr("PlanTitle").ToString()).BackColor = getbackcolor
                            .SubItems.Add(dr("PlanPlace").ToString())
                            .SubItems.Add(dr("PlanMember").ToString())

                            ' The important column shows a mark only for important plans; the
                            ' completed column shows ○ or ×.
                            If dr("ImportantTF") Then
                                .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("").ForeColor = Color.OrangeRed
                            End If
                            If dr("CompleteTF") Then
                                .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("×").ForeColor = Color.OrangeRed
                            End If

                            .SubItems.Add(dr("LoginName").ToString())
                        End With
                    End If
                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvPlan.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvPlan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPlan.SelectedIndexChanged
        ' Each selection change overwrites intPlanKey with the selected row's PlanKey.
        intPlanKey = lvPlan.fnSelectKey("PlanKey")
    End Sub

    Private Sub btnPlanModify_Click(sender As Object, e As EventArgs) Handles btnPlanModify.Click
        sbPlanModify()
    End Sub
    Private Sub lvPlan_DoubleClick(sender As Object, e As EventArgs) Handles lvPlan.DoubleClick
        sbPlanModify()
    End Sub

    Private Sub sbPlanModify()
        If intPlanKey = 0 Then
            ShowMsg("수정할 일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            ' The edit dialog is modal and disposed by Using; the list and the new-plan check are
            ' refreshed only when it returns OK.
            Using frm As New frmPlanAdd(intPlanKey, "")

            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                UpdateList_Plan()
                sbCheckNewPlan()
            End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPlanRemove_Click(sender As Object, e As EventArgs) Handles btnPlanRemove.Click
        If intPlanKey = 0 Then
            ShowMsg("삭제할 일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Answering No cancels the delete before any database call.
        If ShowMsg("선택한 일정을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            Call fnGetExecProcScalar(SV_MAIN, "CS_USER_PLAN_DELETE", New SqlParameter() _
                       {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                        , New SqlParameter("@PlanKey", intPlanKey) _
                        })
            '작업복원용 작업이력 추가
            Call fnAddWorking(WORK_DELETE, "일정 삭제", 0, 0, 0, 0, False)

            ' The key is cleared because the deleted plan's row is gone from the refreshed list,
            ' so a new selection is needed before the next edit or delete.
            intPlanKey = 0
            UpdateList_Plan()
            sbCheckNewPlan()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub
End Class
