' Lists the logged-in user's board categories in a ListView and lets the user add, edit, delete
' and reorder them through stored procedures. UpdateList_BoardCategory rebuilds the list from the
' database after every successful change and reselects the category whose key is held in
' intCategoryKey. That field is kept in step with the ListView selection by the
' SelectedIndexChanged handler. Edit and delete act on the field, while move up and move down read
' the selected item and its neighbour directly.
Imports System.Data.SqlClient
Public Class frmBoardCategoryList
    ''' <summary>
    ''' Key of the selected category, with 0 meaning nothing is selected; edit and delete refuse to
    ''' run while it is 0.
    ''' </summary>
    Dim intCategoryKey As Integer = 0

    Private Sub frmBoardCategoryList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_BoardCategory()
    End Sub

    Private Sub UpdateList_BoardCategory()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Rows arrive in the order the procedure returns them, and the up and down handlers
            ' take that on-screen order as the current category order.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_SELECT", _
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvBoardCategory.BeginUpdate()
            ' Copied before the list is cleared so the same category can be found again among the
            ' new rows.
            Dim intSelectKey As Integer = intCategoryKey
            lvBoardCategory.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each rowData As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvBoardCategory.Items.Add(rowData.Item("CategoryName").ToString, 0)
                    ' Each item carries its whole data row, so the other handlers can read
                    ' CategoryKey back through fnCtype and fnCodeRow.
                    lvItem.Tag = New RiverControl.RcCode("", rowData)

                    ' For example, after key 7 is moved up, the reload selects key 7 again, so
                    ' repeated clicks keep moving the same category.
                    If intSelectKey = CInt(rowData.Item("CategoryKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If
                    lvItem = Nothing
                Next rowData
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success and on failure, so the ListView never stays frozen and the wait
            ' cursor is always cleared.
            lvBoardCategory.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCategoryAdd_Click(sender As Object, e As EventArgs) Handles btnCategoryAdd.Click
        Try
            ' Called without a key, the dialog creates a new category, and the list reloads only
            ' when it returns OK.
            Using frm As New frmBoardCategoryAdd
                If frm.ShowDialog = DialogResult.OK Then
                    UpdateList_BoardCategory()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCategoryModify_Click(sender As Object, e As EventArgs) Handles btnCategoryModify.Click
        sbCategoryModify()
    End Sub

    Private Sub lvBoardCategory_DoubleClick(sender As Object, e As EventArgs) Handles lvBoardCategory.DoubleClick
        sbCategoryModify()
    End Sub

    ''' <summary>
    ''' Shared by the edit button and double-click; it passes the selected key to the same dialog
    ''' used for adding.
    ''' </summary>
    Private Sub sbCategoryModify()
        If intCategoryKey = 0 Then
            ShowMsg("수정할 게시판을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Using frm As New frmBoardCategoryAdd(intCategoryKey)
                If frm.ShowDialog = DialogResult.OK Then
                    UpdateList_BoardCategory()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMessageRemove_Click(sender As Object, e As EventArgs) Handles btnCategoryRemove.Click
        If intCategoryKey = 0 Then
            ShowMsg("삭제할 게시판을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Answering No leaves everything unchanged.
        If ShowMsg("선택한 게시판을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Dim intResult As Integer
        Try
            ' The procedure's scalar result is cast to Integer; a value above 0 means the delete
            ' succeeded.
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_DELETE", _
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                New SqlClient.SqlParameter("@CategoryKey", intCategoryKey)))

            If intResult > 0 Then
                ' Records the work entry with the deleted key; the reload that follows finds no
                ' row for that key, so nothing stays selected.
                fnAddWorking(WORK_INSERT, "[설정] 게시판 삭제(" & intCategoryKey & ")", 0, 0, 0, 0, False)
                UpdateList_BoardCategory()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected category up by swapping it with the item above it.
    ''' </summary>
    Private Sub btnMemoGroupUp_Click(sender As Object, e As EventArgs) Handles btnCategoryUp.Click
        If lvBoardCategory.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 게시판을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey1 As Integer = CInt(RiverControl.RcCode.fnCtype(lvBoardCategory.SelectedItems(0).Tag).fnCodeRow.Item("CategoryKey"))
            Dim intKey2 As Integer = 0

            ' On the first item (index 0) nothing happens; otherwise the item at index 2, for
            ' example, swaps with the one at index 1.
            If lvBoardCategory.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RiverControl.RcCode.fnCtype(lvBoardCategory.Items(lvBoardCategory.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("CategoryKey"))
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_UPDATE_SWAP", _
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                    New SqlClient.SqlParameter("@Key1", intKey1), _
                    New SqlClient.SqlParameter("@Key2", intKey2))

                UpdateList_BoardCategory()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemoGroupDown_Click(sender As Object, e As EventArgs) Handles btnCategoryDown.Click
        If lvBoardCategory.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 게시판을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey1 As Integer = CInt(RiverControl.RcCode.fnCtype(lvBoardCategory.SelectedItems(0).Tag).fnCodeRow.Item("CategoryKey"))
            Dim intKey2 As Integer = 0

            ' The bound is Count - 1, so on the last item nothing happens and no message is shown.
            If lvBoardCategory.SelectedItems(0).Index < lvBoardCategory.Items.Count - 1 Then
                intKey2 = CInt(RiverControl.RcCode.fnCtype(lvBoardCategory.Items(lvBoardCategory.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("CategoryKey"))
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_UPDATE_SWAP", _
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                    New SqlClient.SqlParameter("@Key1", intKey1), _
                    New SqlClient.SqlParameter("@Key2", intKey2))

                UpdateList_BoardCategory()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Keeps intCategoryKey matched to the first selected item, or resets it to 0 when the
    ''' selection is empty.
    ''' </summary>
    Private Sub lvBoardCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBoardCategory.SelectedIndexChanged
        If lvBoardCategory.SelectedItems.Count = 0 Then
            intCategoryKey = 0
            Exit Sub
        End If
        Try
            intCategoryKey = CInt(RiverControl.RcCode.fnCtype(lvBoardCategory.SelectedItems(0).Tag).fnCodeRow.Item("CategoryKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
