''' <summary>
''' Lists the logged-in user's units in a list view and lets the user add, modify, delete and
''' reorder them. Each action opens a dialog or calls a stored procedure, then reloads the list
''' through UpdateList_Unit. The selection handler keeps intUnitKey equal to the selected unit's
''' key. The reload uses that field to select the same unit again, so it stays selected after an
''' edit or a move. Modify and delete read the field, while the move buttons read the selected item
''' directly.
''' </summary>
Public Class frmProductUnitList
    ''' <summary>
    ''' Zero means no unit is selected. Modify and delete stop with a warning while it is zero.
    ''' </summary>
    Dim intUnitKey As Integer = 0
    Private Sub frmProductUnitList_Load(sender As Object, e As EventArgs) Handles Me.Load
        UpdateList_Unit()
    End Sub

    Private Sub UpdateList_Unit()
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' dt is not declared in this class, and this call overwrites it on every reload.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_UNIT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            With lvUnit
                .BeginUpdate()
                .Items.Clear()
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        Dim lvu As ListViewItem
                        lvu = .Items.Add(dr.Item("UnitName").ToString(), 0)
                        ' The Tag wraps the whole data row, and the move and selection handlers
                        ' later read UnitKey back from it.
                        lvu.Tag = New RiverControl.RcCode("", dr)
                        ' Reselecting the row whose key matches the stored key keeps the user's
                        ' selection across reloads. Only a key of zero, or a deleted key, matches
                        ' no row.
                        If intUnitKey = CInt(dr.Item("UnitKey")) Then
                            lvu.Selected = True
                            lvu.EnsureVisible()
                        End If
                        lvu = Nothing
                    Next
                End If
            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate sits in Finally so the list view leaves update mode even when the query or
            ' the loop throws.
            lvUnit.EndUpdate()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub btnUnitAdd_Click(sender As Object, e As EventArgs) Handles btnUnitAdd.Click
        Try
            Using frmF2 As frmProductUnitAdd = New frmProductUnitAdd()

                ' The list is reloaded only when the dialog returns OK, so Cancel leaves it as it
                ' was.
                If frmF2.ShowDialog() = DialogResult.OK Then
                    UpdateList_Unit()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnUnitModify_Click(sender As Object, e As EventArgs) Handles btnUnitModify.Click
        sbUnitModify()
    End Sub

    Private Sub lvUnit_DoubleClick(sender As Object, e As EventArgs) Handles lvUnit.DoubleClick
        sbUnitModify()
    End Sub


    ''' <summary>
    ''' The button and the double-click share this routine. It passes the stored key to the dialog
    ''' constructor, which the add path does not.
    ''' </summary>
    Private Sub sbUnitModify()
        If intUnitKey = 0 Then
            ShowMsg("수정할 단위를 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Try
            Using frmF2 As frmProductUnitAdd = New frmProductUnitAdd(intUnitKey)

                If frmF2.ShowDialog() = DialogResult.OK Then
                    UpdateList_Unit()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnUnitRemove_Click(sender As Object, e As EventArgs) Handles btnUnitRemove.Click
        If intUnitKey = 0 Then
            ShowMsg("삭제할 단위를 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        ' Only an explicit No stops the delete.
        If ShowMsg("선택한 단위를를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = DialogResult.No Then Exit Sub

        Try
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UNIT_DELETE",
                                       New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@UnitKey", intUnitKey))
            ' The key is reset before the reload, so the removed unit matches no row. Modify and
            ' delete then need a fresh selection.
            intUnitKey = 0
            UpdateList_Unit()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnUnitUp_Click(sender As Object, e As EventArgs) Handles btnUnitUp.Click
        If Me.lvUnit.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 분류를 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Try

            Dim intKey1 As Integer = RiverControl.RcCode.fnCtype(Me.lvUnit.SelectedItems(0).Tag).fnCodeRow.Item("UnitKey")
            Dim intKey2 As Integer = 0

            ' The top item has nothing above it, so the click does nothing. For example, a
            ' selection at index 2 swaps with the item at index 1.
            If Me.lvUnit.SelectedItems(0).Index > 0 Then

                intKey2 = RiverControl.RcCode.fnCtype(Me.lvUnit.Items.Item(Me.lvUnit.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("UnitKey")

                ' The procedure swaps the order of the two keys. intUnitKey still holds the moved
                ' unit's key, so the reload selects it at its new position.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UNIT_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey1),
                                           New SqlClient.SqlParameter("@Key2", intKey2))
                UpdateList_Unit()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub btnUnitDown_Click(sender As Object, e As EventArgs) Handles btnUnitDown.Click
        If Me.lvUnit.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 분류를 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Try

            Dim intKey1 As Integer = RiverControl.RcCode.fnCtype(Me.lvUnit.SelectedItems(0).Tag).fnCodeRow.Item("UnitKey")
            Dim intKey2 As Integer = 0

            ' The last item cannot move down. With 5 items, a selection at index 4 skips the swap.
            If Me.lvUnit.SelectedItems(0).Index < lvUnit.Items.Count - 1 Then

                intKey2 = RiverControl.RcCode.fnCtype(Me.lvUnit.Items.Item(Me.lvUnit.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("UnitKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UNIT_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey1),
                                           New SqlClient.SqlParameter("@Key2", intKey2))
                UpdateList_Unit()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub


    Private Sub lvUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvUnit.SelectedIndexChanged
        ' An empty selection clears the key, so modify and delete refuse to act.
        If Me.lvUnit.SelectedItems.Count = 0 Then
            intUnitKey = 0 : Exit Sub
        End If

        Try
            ' The UnitKey column value is converted implicitly to Integer when it is assigned.
            intUnitKey = RiverControl.RcCode.fnCtype(Me.lvUnit.SelectedItems(0).Tag).fnCodeRow.Item("UnitKey")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
