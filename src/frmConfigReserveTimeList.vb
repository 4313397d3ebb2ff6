' Shows the logged-in user's reservation time slots in seven list views, one per weekday, loaded
' by a stored procedure. Loading the form sets up the lists and fills them. Add and Modify open
' the same time dialog and refill every list when it returns OK, while Remove calls a delete
' procedure after confirmation. Whenever a list's selection changes or it is entered, the selected
' key is copied into a form field, and that field decides what Modify and Remove act on.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmConfigReserveTimeList
    ''' <summary>
    ''' With HideSelection on, a list shows its highlight only while it has focus, so only the list
    ''' whose selection feeds the shared key looks selected.
    ''' </summary>
    Private Sub frmConfigReserveTimeList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lvSun.HideSelection = True
        lvMon.HideSelection = True
        lvTue.HideSelection = True
        lvWed.HideSelection = True
        lvThu.HideSelection = True
        lvFri.HideSelection = True
        lvSat.HideSelection = True
        UpdateList_Time()
    End Sub

    ''' <summary>
    ''' Rebuilds all seven lists from one query. The Finally block ends the update on every list and
    ''' resets the cursor even if the query or a row throws, so no list is left frozen.
    ''' </summary>
    Private Sub UpdateList_Time()
        Try
            Cursor = Cursors.WaitCursor

            lvSun.BeginUpdate()
            lvSun.Items.Clear()
            lvMon.BeginUpdate()
            lvMon.Items.Clear()
            lvTue.BeginUpdate()
            lvTue.Items.Clear()
            lvWed.BeginUpdate()
            lvWed.Items.Clear()
            lvThu.BeginUpdate()
            lvThu.Items.Clear()
            lvFri.BeginUpdate()
            lvFri.Items.Clear()
            lvSat.BeginUpdate()
            lvSat.Items.Clear()

            '불러올 데이타 선언
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_TIME_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' The first column stays blank and the time goes in a subitem. The Tag keeps
                    ' the row so the selection handler can read its ReserveTimeKey.
                    Dim nItem As New ListViewItem("")
                    nItem.Tag = New RcCode("", dr)
                    nItem.UseItemStyleForSubItems = False 'true일경우 폰트 배경색 변환시 전체 바뀜

                    Dim subItem As New ListViewItem.ListViewSubItem
                    subItem.Text = dr("ReserveTime").ToString
                    ' Whole hours stand out: "09:00" is drawn bold, "09:30" is not.
                    If dr("ReserveTime").ToString.EndsWith(":00") Then
                        subItem.Font = New Font(nItem.Font.Name, nItem.Font.Size, FontStyle.Bold)
                    End If
                    ' The hour is the text before the first colon. "09:30" gives 9, so it gets the
                    ' morning colour, and "13:00" gives 13, so it gets the afternoon colour. A
                    ' non-numeric hour throws, which stops filling at that row.
                    If CInt(dr("ReserveTime").ToString.Split(":"c)(0)) < 12 Then
                        subItem.BackColor = Color.FromArgb(255, 234, 211)
                    Else
                        subItem.BackColor = Color.FromArgb(206, 247, 216)
                    End If

                    nItem.SubItems.Add(subItem)

                    ' Weekday numbers run from 0 for Sunday to 6 for Saturday. A row with any
                    ' other value is not added to any list.
                    Select Case CInt(dr("ReserveWeekDay"))
                        Case 0
                            lvSun.Items.Add(nItem)
                        Case 1
                            lvMon.Items.Add(nItem)
                        Case 2
                            lvTue.Items.Add(nItem)
                        Case 3
                            lvWed.Items.Add(nItem)
                        Case 4
                            lvThu.Items.Add(nItem)
                        Case 5
                            lvFri.Items.Add(nItem)
                        Case 6
                            lvSat.Items.Add(nItem)
                    End Select
                Next

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvSun.EndUpdate()
            lvMon.EndUpdate()
            lvTue.EndUpdate()
            lvWed.EndUpdate()
            lvThu.EndUpdate()
            lvFri.EndUpdate()
            lvSat.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub btnReserveTimeAdd_Click(sender As Object, e As EventArgs) Handles btnReserveTimeAdd.Click
        Try
            ' Opens the dialog without a key, so it is in add mode. The lists are reloaded only if
            ' it closes with OK.
            Using myFrm As New frmConfigReserveTimeAdd
                If myFrm.ShowDialog() = DialogResult.OK Then
                    UpdateList_Time()
                End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveTimeModify_Click(sender As Object, e As EventArgs) Handles btnReserveTimeModify.Click
        sbTimeTableModify()
    End Sub

    Private Sub lvSun_DoubleClick(sender As Object, e As EventArgs) Handles lvTue.DoubleClick, lvMon.DoubleClick, lvSun.DoubleClick, lvFri.DoubleClick, lvThu.DoubleClick, lvSat.DoubleClick, lvWed.DoubleClick
        sbTimeTableModify()
    End Sub

    ''' <summary>
    ''' A value of 0 means no slot is selected, and both Modify and Remove refuse to run in that
    ''' case.
    ''' </summary>
    Dim intReserveTimeKey As Integer = 0

    Private Sub sbTimeTableModify()
        If intReserveTimeKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 시간을 먼저 선택하여 주세요.",
                              MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Using myFrm As New frmConfigReserveTimeAdd
                ' The key must be set before ShowDialog so the dialog opens on the selected slot
                ' rather than a new one.
                myFrm.intReserveTimeKey = intReserveTimeKey
                If myFrm.ShowDialog() = DialogResult.OK Then
                    UpdateList_Time()
                End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnReserveTimeRemove_Click(sender As Object, e As EventArgs) Handles btnReserveTimeRemove.Click
        If intReserveTimeKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 시간을 먼저 선택하여 주세요.",
                              MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only a No answer cancels the delete.
        If FUNC_MSGBOX.ShowMsg("선택한 일정을 삭제하시겠습니까?" & vbNewLine &
                                 "(마지막 확인 질문입니다.)",
                               MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
            Exit Sub
        End If
        Try

            ' The procedure is scoped by both the user key and the slot key. A scalar result above
            ' zero counts as success.
            Dim iResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_TIME_DELETE",
                                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                New SqlParameter("@ReserveTimeKey", intReserveTimeKey)
            ))

            If iResult > 0 Then
                ' The work log entry is written only after a successful delete, and it comes
                ' before the lists are reloaded.
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "예약 시간 삭제", 0, 0, 0, 0, False)
                Call UpdateList_Time()
            Else
                ' A result of zero or less shows a generic error and leaves the lists as they
                ' were.
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.",
                                    MsgBoxStyle.Exclamation)
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub lvSun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvWed.SelectedIndexChanged, lvTue.SelectedIndexChanged, lvSun.SelectedIndexChanged, lvFri.SelectedIndexChanged, lvThu.SelectedIndexChanged, lvSat.SelectedIndexChanged, lvMon.SelectedIndexChanged, lvWed.Enter, lvTue.Enter, lvSun.Enter, lvFri.Enter, lvThu.Enter, lvSat.Enter, lvMon.Enter
        ' The key is shared by all seven lists, so it always holds whatever the list that last
        ' changed selection or was entered returned, and Modify, double-click and Remove act on that one key.
        intReserveTimeKey = CInt(CType(sender, RiverControl.RiverLsitView).fnSelectKey("ReserveTimeKey"))
    End Sub
End Class
