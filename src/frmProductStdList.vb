' Lists the logged-in user's product standards and lets the user add, edit, delete and reorder
' them through stored procedures. The selection handler keeps intStdKey in step with the selected
' row's StdKey, and the modify, delete and reselect logic all read that field. Every successful
' change ends in UpdateList_Std, which reloads the whole list and reselects the row whose key
' still equals intStdKey. Reordering swaps a row with its neighbour on the server rather than
' moving list items locally.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmProductStdList
    ''' <summary>
    ''' StdKey of the selected standard, or 0 when nothing is selected; set by the selection handler
    ''' and cleared after a delete.
    ''' </summary>
    Dim intStdKey As Integer = 0


    Private Sub frmProductStdList_Load(sender As Object, e As EventArgs) Handles Me.Load

        UpdateList_Std()

    End Sub

    Private Sub UpdateList_Std()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_STD_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            lvProductStd.BeginUpdate()
            ' The key is copied before Clear because clearing selected items can raise
            ' SelectedIndexChanged, which sets intStdKey to 0; without the copy the reselection
            ' below would never match.
            Dim nKeepKey As Integer = intStdKey
            lvProductStd.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim Item As ListViewItem = lvProductStd.Items.Add(dr("StdName").ToString, 0)
                    ' The whole row is kept in the Tag so other handlers can read StdKey back
                    ' through fnCtype and fnCodeRow.
                    Item.Tag = New RiverControl.RcCode("", dr)

                    If nKeepKey = CInt(dr("StdKey")) Then
                        ' Selecting raises SelectedIndexChanged again, restoring intStdKey. If key
                        ' 7 sat at index 3 and a swap moved it to index 2, row 7 is reselected at
                        ' its new place, so repeated Up clicks keep moving the same standard.
                        Item.Selected = True
                        Item.EnsureVisible()
                    End If
                    Item = Nothing
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs in Finally so the list repaints even when the query throws.
            lvProductStd.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnStdAdd_Click(sender As Object, e As EventArgs) Handles btnStdAdd.Click
        Try

            ' The dialog is opened without a key, and the list reloads only when it returns OK.
            Using frm As New frmProductStdAdd()
                If frm.ShowDialog() = DialogResult.OK Then
                    UpdateList_Std()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnStdModify_Click(sender As Object, e As EventArgs) Handles btnStdModify.Click
        sbStdModify()
    End Sub

    Private Sub lvProductStd_DoubleClick(sender As Object, e As EventArgs) Handles lvProductStd.DoubleClick
        sbStdModify()

    End Sub

    Private Sub sbStdModify()
        ' A key of 0 means no row is selected, so the edit dialog is not opened.
        If intStdKey = 0 Then
            ShowMsg("수정할 규격을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' The selected key is passed to the same dialog used for adding.
            Using frm As New frmProductStdAdd(intStdKey)
                If frm.ShowDialog() = DialogResult.OK Then
                    UpdateList_Std()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnStdRemove_Click(sender As Object, e As EventArgs) Handles btnStdRemove.Click
        If intStdKey = 0 Then
            ShowMsg("삭제할 규격을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Any answer other than No goes on to delete.
        If ShowMsg("선택한 규격을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub


        Try
            DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_USER_STD_DELETE",
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@StdKey", intStdKey))
            ' Resetting before the reload means no row is reselected once the deleted one is gone.
            intStdKey = 0

            UpdateList_Std()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub btnMemoGroupUp_Click(sender As Object, e As EventArgs) Handles btnStdUp.Click
        If lvProductStd.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 규격을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim nStdKey As Integer = RcCode.fnCtype(lvProductStd.SelectedItems(0).Tag).fnCodeRow("StdKey")
            Dim nStdKey2 As Integer = 0

            ' The top row (index 0) has no neighbour above, so the click does nothing.
            If lvProductStd.SelectedItems(0).Index > 0 Then
                nStdKey2 = RcCode.fnCtype(lvProductStd.Items(lvProductStd.SelectedItems(0).Index - 1).Tag).fnCodeRow("StdKey")

                ' The server swaps the two keys' positions, and the new order only shows after the
                ' reload below.
                DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_USER_STD_UPDATE_SWAP",
                                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@Key1", nStdKey),
                                           New SqlParameter("@Key2", nStdKey2))

                UpdateList_Std()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemoGroupDown_Click(sender As Object, e As EventArgs) Handles btnStdDown.Click
        If lvProductStd.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 규격을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim nStdKey As Integer = RcCode.fnCtype(lvProductStd.SelectedItems(0).Tag).fnCodeRow("StdKey")
            Dim nStdKey2 As Integer = 0

            ' The last row has no neighbour below: with 5 items and index 4 selected, 4 < 4 is
            ' false and nothing happens.
            If lvProductStd.SelectedItems(0).Index < lvProductStd.Items.Count - 1 Then
                nStdKey2 = RcCode.fnCtype(lvProductStd.Items(lvProductStd.SelectedItems(0).Index + 1).Tag).fnCodeRow("StdKey")

                DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_USER_STD_UPDATE_SWAP",
                                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@Key1", nStdKey),
                                           New SqlParameter("@Key2", nStdKey2))

                UpdateList_Std()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub lvProductStd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProductStd.SelectedIndexChanged
        ' An empty selection resets the key, so modify and remove show their warnings instead of
        ' acting.
        If lvProductStd.SelectedItems.Count = 0 Then
            intStdKey = 0
            Exit Sub
        End If

        Try
            intStdKey = RcCode.fnCtype(lvProductStd.SelectedItems(0).Tag).fnCodeRow("StdKey")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
