' Loads the logged-in user's memo groups into lvMemoGroup and offers add, edit, delete and moving
' a group up or down. The list's SelectedIndexChanged keeps intMemoGroupKey in step with the
' selection; edit and delete act on that key, while the move buttons read keys straight from the
' selected item and its neighbour. Add and edit open frmPrivateMemoGroupAdd and reload only when
' it returns OK; delete and swap call their stored procedures and then reload.
Imports System.Data.SqlClient
''' <summary>
''' Dialog listing the logged-in user's memo groups. Every change goes through a stored
''' procedure and then reloads the whole list.
''' </summary>
Public Class frmPrivateMemoGroupList
    ''' <summary>
    ''' Key of the selected memo group, or 0 when nothing is selected. Modify and delete check it, and
    ''' the reload reselects the row with this key.
    ''' </summary>
    Dim intMemoGroupKey As Integer = 0

    Private Sub frmPrivateMemoGroupList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_MemoGroup()
    End Sub

    ''' <summary>
    ''' Clears and rebuilds the list in the order the procedure returns; an empty result leaves the
    ''' list empty.
    ''' </summary>
    Private Sub UpdateList_MemoGroup()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MEMOGROUP_SELECT", _
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvMemoGroup.BeginUpdate()
            lvMemoGroup.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each rowData As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvMemoGroup.Items.Add(rowData.Item("MemoGroupName").ToString, 0)
                    ' The tag keeps the source row so the handlers can read MemoGroupKey back from
                    ' the selected item.
                    lvItem.Tag = New RiverControl.RcCode("", rowData)

                    ' Restores the selection after a reload, so after an edit or a swap the same
                    ' memo group stays highlighted and scrolled into view.
                    If intMemoGroupKey = CInt(rowData.Item("MemoGroupKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If
                    lvItem = Nothing
                Next rowData
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate and the cursor reset run in Finally, so a failed load still leaves the
            ' list redrawn and usable.
            lvMemoGroup.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemoGroupAdd_Click(sender As Object, e As EventArgs) Handles btnMemoGroupAdd.Click
        Try
            Dim frm As New frmPrivateMemoGroupAdd
            If frm.ShowDialog = DialogResult.OK Then
                UpdateList_MemoGroup()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemoGroupModify_Click(sender As Object, e As EventArgs) Handles btnMemoGroupModify.Click
        sbCategoryModify()
    End Sub

    Private Sub lvMemoGroup_DoubleClick(sender As Object, e As EventArgs) Handles lvMemoGroup.DoubleClick
        sbCategoryModify()
    End Sub

    ''' <summary>
    ''' Shared by the edit button and double-click; the key is passed to the frmPrivateMemoGroupAdd
    ''' constructor, whereas the add button uses the parameterless one.
    ''' </summary>
    Private Sub sbCategoryModify()
        If intMemoGroupKey = 0 Then
            ShowMsg("수정할 메모 분류을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmPrivateMemoGroupAdd(intMemoGroupKey)
            If frm.ShowDialog = DialogResult.OK Then
                UpdateList_MemoGroup()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemoGroupRemove_Click(sender As Object, e As EventArgs) Handles btnMemoGroupRemove.Click
        If intMemoGroupKey = 0 Then
            ShowMsg("삭제할 메모 분류을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only a No answer cancels; the delete runs on any other result from ShowMsg.
        If ShowMsg("선택한 메모 분류을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Dim intResult As Integer
        Try
            ' The scalar is read as a count: above zero means the group was deleted, and zero or
            ' less shows the generic error without reloading.
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MEMOGROUP_DELETE", _
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                New SqlClient.SqlParameter("@MemoGroupKey", intMemoGroupKey)))

            If intResult > 0 Then
                ' The deleted key goes into the log text because every numeric key argument here
                ' is 0.
                fnAddWorking(WORK_DELETE, "메모 분류 삭제(" & intMemoGroupKey & ")", 0, 0, 0, 0, False)
                UpdateList_MemoGroup()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemoGroupUp_Click(sender As Object, e As EventArgs) Handles btnMemoGroupUp.Click
        If lvMemoGroup.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 메모 분류을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey1 As Integer = CInt(RiverControl.RcCode.fnCtype(lvMemoGroup.SelectedItems(0).Tag).fnCodeRow.Item("MemoGroupKey"))
            Dim intKey2 As Integer = 0

            ' The top item has nothing above it, so the click does nothing and shows no message;
            ' with items 0 to 4, index 3 swaps with index 2.
            If lvMemoGroup.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RiverControl.RcCode.fnCtype(lvMemoGroup.Items(lvMemoGroup.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("MemoGroupKey"))
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MEMOGROUP_UPDATE_SWAP", _
                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                    New SqlClient.SqlParameter("@Key1", intKey1), _
                    New SqlClient.SqlParameter("@Key2", intKey2))

                ' Selecting the item set intMemoGroupKey to the moved group, so the reload
                ' reselects it at its new place.
                UpdateList_MemoGroup()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemoGroupDown_Click(sender As Object, e As EventArgs) Handles btnMemoGroupDown.Click
        If lvMemoGroup.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 메모 분류을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey1 As Integer = CInt(RiverControl.RcCode.fnCtype(lvMemoGroup.SelectedItems(0).Tag).fnCodeRow.Item("MemoGroupKey"))
            Dim intKey2 As Integer = 0

            ' The index must be below Count - 1: with five items the last is index 4, which has
            ' nothing below and is left alone.
            If lvMemoGroup.SelectedItems(0).Index < lvMemoGroup.Items.Count - 1 Then
                intKey2 = CInt(RiverControl.RcCode.fnCtype(lvMemoGroup.Items(lvMemoGroup.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("MemoGroupKey"))
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MEMOGROUP_UPDATE_SWAP", _
                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                    New SqlClient.SqlParameter("@Key1", intKey1), _
                    New SqlClient.SqlParameter("@Key2", intKey2))

                UpdateList_MemoGroup()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvMemoGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemoGroup.SelectedIndexChanged
        ' Deselecting also raises this event, so the key falls back to 0, which edit and delete
        ' treat as no selection.
        If lvMemoGroup.SelectedItems.Count = 0 Then
            intMemoGroupKey = 0
            Exit Sub
        End If
        Try
            ' The key comes from the row kept in the item's tag, not from the item text.
            intMemoGroupKey = CInt(RiverControl.RcCode.fnCtype(lvMemoGroup.SelectedItems(0).Tag).fnCodeRow.Item("MemoGroupKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
