' Shows the logged-in user's time divisions in a list view and lets the user add, modify, delete
' or activate them. update_list reloads every row from a stored procedure and stores each DataRow
' in its item's Tag. Selecting an item copies that row's TimeDivKey into intTimeDivKey. Modify,
' remove and activate all refuse to run while that key is 0. Each action that changes data ends by
' calling update_list, so the list always shows the database state after the change.
Option Explicit On
Option Strict Off

Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmTimeDivList

    ''' <summary>
    ''' Holds the TimeDivKey of the selected row, where 0 means nothing is selected; it is set only
    ''' in lvTimeDiv_SelectedIndexChanged.
    ''' </summary>
    Dim intTimeDivKey As Integer = 0

    Private Sub frmTimeDivList_Load(sender As Object, e As EventArgs) Handles Me.Load
        update_list()
    End Sub

    Private Sub update_list()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Every reload fetches the full set of rows for the logged-in user key and rebuilds
            ' the list from scratch.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_SELECT", _
                 New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            With lvTimeDiv
                ' BeginUpdate suspends repainting while items are cleared and re-added; the
                ' Finally block calls EndUpdate so drawing resumes even if the query throws.
                .BeginUpdate()
                .Items.Clear()

                Dim lvItem As ListViewItem
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        lvItem = .Items.Add("", 0)
                        ' Without this, the item's own style would override the sub-item ForeColor
                        ' set below.
                        lvItem.UseItemStyleForSubItems = False
                        ' The wrapped DataRow is kept so that selection, delete and activate can
                        ' read TimeDivKey back from the item.
                        lvItem.Tag = New RcCode("", dr)

                        lvItem.Text = dr.Item("TimeDivName").ToString
                        ' ActiveTF True shows a green ○ in the second column, and False shows an
                        ' orange-red ×.
                        If CType(dr.Item("ActiveTF"), Boolean) Then
                            lvItem.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvItem.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        lvItem = Nothing
                    Next
                End If
            End With

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvTimeDiv.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnTimeDivAdd_Click(sender As Object, e As EventArgs) Handles btnTimeDivAdd.Click
        Try
            Dim fm As New frmTimeDivAdd
            ' The list is reloaded only when the dialog returns OK, so cancelling leaves it
            ' unchanged.
            If fm.ShowDialog = DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeDivModify_Click(sender As Object, e As EventArgs) Handles btnTimeDivModify.Click
        Call sbTimeDivModify()
    End Sub

    Private Sub lvTimeDiv_DoubleClick(sender As Object, e As EventArgs) Handles lvTimeDiv.DoubleClick
        Call sbTimeDivModify()
    End Sub

    Private Sub sbTimeDivModify()
        If intTimeDivKey = 0 Then
            Call ShowMsg("시간 구성을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                ' Unlike the add button, the selected key is passed to the dialog's constructor.
                Dim fm As New frmTimeDivAdd(intTimeDivKey)
                If fm.ShowDialog = DialogResult.OK Then
                    Call update_list()
                End If
            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnTimeDivRemove_Click(sender As Object, e As EventArgs) Handles btnTimeDivRemove.Click
        '선택 항목 검사
        If intTimeDivKey = 0 Then
            Call ShowMsg("시간 구성을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '삭제 확인
        If ShowMsg("구성 삭제시 설정된 시간도 모두 삭제가 됩니다. 선택한 구성을 삭제하시겠습니까?" & Chr(13) & Chr(10) & "(마지막 확인 질문입니다.)", _
                   MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            ' Answering No stops before any database call; the prompt warns that times set under
            ' this division are deleted as well.
            Exit Sub
        End If

        '삭제 프로세스
        Try
            ' The key is read again from the selected item's Tag rather than from intTimeDivKey;
            ' both come from the same row. The scalar result is not used.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_DELETE", _
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                       New SqlParameter("@TimeDivKey", CInt(RcCode.fnCtype(lvTimeDiv.SelectedItems(0).Tag).fnCodeRow.Item("TimeDivKey"))))
            '목록 재 출력
            Call update_list()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeDivActivate_Click(sender As Object, e As EventArgs) Handles btnTimeDivActivate.Click
        '선택 항목 검사
        If intTimeDivKey = 0 Then
            Call ShowMsg("시간 구성을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '활성화 프로세스
        Try
            ' After the procedure runs, the list is rebuilt so the ○/× marks show the active state
            ' now stored in the database.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_UPDATE_ACTIVE", _
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                       New SqlParameter("@TimeDivKey", CInt(RcCode.fnCtype(lvTimeDiv.SelectedItems(0).Tag).fnCodeRow.Item("TimeDivKey"))))
            '목록 재 출력
            Call update_list()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub lvTimeDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvTimeDiv.SelectedIndexChanged
        ' Whenever no item is selected, the key falls back to 0, so the guarded buttons show the
        ' selection warning.
        If lvTimeDiv.SelectedItems.Count = 0 Then
            intTimeDivKey = 0
        Else
            Try
                intTimeDivKey = CInt(RcCode.fnCtype(lvTimeDiv.SelectedItems(0).Tag).fnCodeRow.Item("TimeDivKey"))
            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
End Class
