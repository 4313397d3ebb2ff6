' Maintains several ordered lookup lists on a configuration dialog: member groups, age ranges,
' tags and registration reasons. It also refills a bank and card account list. Each list works
' through stored procedures on the main server, always passing the logged-in user's key. One form
' field, intKey, holds the key of whichever list item was selected last: each list's
' SelectedIndexChanged handler overwrites it, and the add, insert, modify, delete and up/down
' handlers read it. Add and modify open a modal editor and reload the list only on OK, delete
' confirms and reloads on a positive result, and reordering swaps the selected item's key with its
' neighbour's through a swap procedure. Every handler catches its own exceptions and passes them
' to FUNC_COMMON.fnErrorReport with the form's caption.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmConfigBasic
    Inherits frm00ShowDialog


    ''' <summary>
    ''' Reloads lvBank from CS_USER_BANK_SELECT for the logged-in user, one item per row, then
    ''' re-selects the row whose BankKey equals intKey. The result is stored in the form field dt
    ''' rather than a local, so code that reads dt after this call sees the bank rows.
    ''' </summary>
    Private Sub update_bank()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_BANK_SELECT",
                                            {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})

            Dim lvw As ListViewItem

            ' BeginUpdate stops repainting while the list is cleared and refilled. The matching
            ' EndUpdate sits in Finally, so drawing resumes even when a row throws partway
            ' through.
            lvBank.BeginUpdate()
            lvBank.Items.Clear()

            ' An empty result leaves the list cleared, with nothing selected.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each item starts with empty text and image index 0. Its text is set just
                    ' below, once the row type is known.
                    lvw = lvBank.Items.Add("", 0)
                    ' Turning this off lets each subitem keep its own ForeColor, such as the green
                    ' or red use mark. Otherwise the item's colour would apply to every column.
                    lvw.UseItemStyleForSubItems = False
                    ' The whole DataRow is kept on the item inside an RcCode, so later code can
                    ' read columns back from a list item, as the reorder handlers do with
                    ' fnCodeRow.
                    lvw.Tag = New RcCode("", dr)

                    ' BankCreditTF is read late-bound as a Boolean. True labels the row as a bank
                    ' ("은행") in orange-red, and false labels it as a card ("카드") in dodger blue.
                    If dr!BankCreditTF Then
                        lvw.Text = "은행"
                        lvw.ForeColor = Color.OrangeRed
                    Else
                        lvw.Text = "카드"
                        lvw.ForeColor = Color.DodgerBlue
                    End If

                    ' Column order after the type column: standard bank name, bank name, account
                    ' number, owner, then the in-use mark.
                    With dr
                        lvw.SubItems.Add(!BankNameStd)
                        lvw.SubItems.Add(!BankName)
                        lvw.SubItems.Add(!AccountNum)
                        lvw.SubItems.Add(!BankOwner)
                        ' UseTF true shows a green circle; false shows a red cross.
                        If CBool(dr!UseTF) Then
                            lvw.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvw.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                    End With

                    ' A row whose BankKey matches intKey is selected and scrolled into view; with
                    ' no match nothing is selected. If CInt fails on a null BankKey, the fill
                    ' stops and the Catch reports it.
                    If intKey = CInt(dr!BankKey) Then
                        lvw.Selected = True
                        lvw.EnsureVisible()
                    End If

                    lvw = Nothing
                Next
            End If
        Catch ex As Exception
            ' After an exception, the rows added before the failure stay in the list.
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvBank.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' All lists write to this same intKey. After a group is clicked, the age range, tag and bank
    ''' code see a group key until another list changes it.
    ''' </summary>
    Private Sub lvGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvGroup.SelectedIndexChanged
        intKey = lvGroup.fnSelectKey("GroupKey")
    End Sub
    ''' <summary>
    ''' A plain add passes no insert key, so sbGroupAdd runs with its default of 0.
    ''' </summary>
    Private Sub btnLevelAdd_Click(sender As Object, e As EventArgs) Handles btnGroupAdd.Click
        sbGroupAdd()
    End Sub
    ''' <summary>
    ''' Insert adds the new group relative to the selected one, so a selection is required. intKey
    ''' is handed on as the insert key.
    ''' </summary>
    Private Sub btnGroupInsert_Click(sender As Object, e As EventArgs) Handles btnGroupInsert.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삽입할 위치를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            sbGroupAdd(intKey)
        End If
    End Sub
    ''' <summary>
    ''' Shared by add and insert. intInsertKey 0 means a plain add; any other value is passed to
    ''' frmConfigGroupAdd as the insert position. If the list already shows exactly 100 items, the
    ''' method stops here before the editor opens.
    ''' </summary>
    Private Sub sbGroupAdd(Optional intInsertKey As Integer = 0)
        If lvGroup.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim f00 As New frmConfigGroupAdd
                f00.intInsertKey = intInsertKey
                ' Only an OK result changes anything; cancelling leaves intKey and the list
                ' untouched.
                If f00.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The editor's new group key becomes intKey before update_group runs, so the
                    ' reload happens with the new group as the current key.
                    intKey = f00.intGroupKey
                    update_group()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnLevelModify_Click(sender As Object, e As EventArgs) Handles btnGroupModify.Click
        sbGroupModify()
    End Sub
    Private Sub lvLevel_DoubleClick(sender As Object, e As EventArgs) Handles lvGroup.DoubleClick
        sbGroupModify()
    End Sub
    ''' <summary>
    ''' Opens the same editor as add, but sets intGroupKey to the selected key instead of an insert
    ''' key. It is reached from both the modify button and a double-click on the list.
    ''' </summary>
    Private Sub sbGroupModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 그룹을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim f00 As New frmConfigGroupAdd
                f00.intGroupKey = intKey
                ' intKey is not changed here, because the edited group keeps its key.
                If f00.ShowDialog = Windows.Forms.DialogResult.OK Then
                    update_group()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected group after a Yes/No prompt. Only a No answer is tested; the empty Then
    ''' branch makes No do nothing, and any other answer continues to the delete.
    ''' </summary>
    Private Sub btnLevelRemove_Click(sender As Object, e As EventArgs) Handles btnLevelRemove.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 그룹을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If FUNC_MSGBOX.ShowMsg("선택한 그룹을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
            Else
                Try
                    Cursor = Cursors.WaitCursor

                    ' The procedure's scalar is converted with CInt, and any value above 0 counts
                    ' as success. A value of 0 or less shows the generic program-error message and
                    ' leaves both the list and intKey unchanged.
                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_GROUP_DELETE",
                                                  {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@GroupKey", intKey)})) > 0 Then
                        ' Cleared before the reload, so the deleted key is no longer treated as
                        ' the current selection by later buttons.
                        intKey = 0

                        ' Records the deletion in the work log as a delete entry, with all numeric
                        ' arguments zero.
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 회원 그룹 삭제", 0, 0, 0, 0, False)

                        FUNC_MSGBOX.ShowMsg("선택한 그룹이 삭제되었습니다.", MsgBoxStyle.Information)
                        update_group()
                    Else
                        FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Text, ex)
                Finally
                    Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the selected group up one place by swapping its key with the key of the item just
    ''' above it. Both intKey and an actual list selection are checked, because intKey may still
    ''' hold a key from another list.
    ''' </summary>
    Private Sub btnGroupUp_Click(sender As Object, e As EventArgs) Handles btnGroupUp.Click
        If intKey = 0 Or lvGroup.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 그룹을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim Key2 As Integer = 0

                ' At index 0 there is nothing above, so the click does nothing. For example, with
                ' the selection at index 3, Key2 is read from the item at index 2 and those two
                ' keys are swapped.
                If lvGroup.SelectedItems(0).Index > 0 Then
                    Key2 = CInt(RcCode.fnCtype(lvGroup.Items(lvGroup.SelectedItems(0).Index - 1).Tag).fnCodeRow("GroupKey"))
                    ' Key1 comes from the selected item's stored row, not from intKey. The
                    ' procedure's return value is ignored, and the list is reloaded after every
                    ' call that does not throw.
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_GROUP_UPDATE_SWAP",
                                               {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@Key1", CInt(RcCode.fnCtype(lvGroup.SelectedItems(0).Tag).fnCodeRow("GroupKey"))),
                                                New SqlParameter("@Key2", Key2)})
                    update_group()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                ' Only the cursor is reset here; the list was already reloaded inside the Try.
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the up handler, but swaps with the item just below the selection.
    ''' </summary>
    Private Sub btnGroupDown_Click(sender As Object, e As EventArgs) Handles btnGroupDown.Click
        If intKey = 0 Or lvGroup.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 그룹을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim Key2 As Integer = 0

                ' The last item has nothing below it. For example, with 5 items, index 4 fails the
                ' test (4 < 4 is false) and nothing happens, while index 2 swaps with index 3.
                If lvGroup.SelectedItems(0).Index < lvGroup.Items.Count - 1 Then
                    Key2 = CInt(RcCode.fnCtype(lvGroup.Items(lvGroup.SelectedItems(0).Index + 1).Tag).fnCodeRow("GroupKey"))
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_GROUP_UPDATE_SWAP",
                                               {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@Key1", CInt(RcCode.fnCtype(lvGroup.SelectedItems(0).Tag).fnCodeRow("GroupKey"))),
                                                New SqlParameter("@Key2", Key2)})
                    update_group()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the shared intKey from the AgeRangeKey column of the selected item.
    ''' </summary>
    Private Sub lvAgeRange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAgeRange.SelectedIndexChanged
        intKey = lvAgeRange.fnSelectKey("AgeRangeKey")
    End Sub
    Private Sub btnAgeRangeAdd_Click(sender As Object, e As EventArgs) Handles btnAgeRangeAdd.Click
        sbAgeRangeAdd()
    End Sub
    ''' <summary>
    ''' Needs a selected age range as the insert position, which is passed on to sbAgeRangeAdd.
    ''' </summary>
    Private Sub btnAgeRangeInsert_Click(sender As Object, e As EventArgs) Handles btnAgeRangeInsert.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삽입할 위치를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            sbAgeRangeAdd(intKey)
        End If
    End Sub
    ''' <summary>
    ''' Same flow as sbGroupAdd, but with frmConfigAgeRangeAdd and intAgeRangeKey, and the same stop
    ''' at 100 listed items.
    ''' </summary>
    Private Sub sbAgeRangeAdd(Optional intInsertKey As Integer = 0)
        If lvAgeRange.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim f00 As New frmConfigAgeRangeAdd
                f00.intInsertKey = intInsertKey
                If f00.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The new key becomes intKey before update_agerange reloads the list.
                    intKey = f00.intAgeRangeKey
                    update_agerange()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnAgeRangeModify_Click(sender As Object, e As EventArgs) Handles btnAgeRangeModify.Click
        sbAgeRangeModify()
    End Sub
    Private Sub lvAgeRange_DoubleClick(sender As Object, e As EventArgs) Handles lvAgeRange.DoubleClick
        sbAgeRangeModify()
    End Sub
    Private Sub sbAgeRangeModify()
        ' The age range reorder checks compare intKey with -1. The age range edit and delete, group
        ' and tag paths compare it with 0.
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 연령을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim f00 As New frmConfigAgeRangeAdd
                f00.intAgeRangeKey = intKey
                If f00.ShowDialog = Windows.Forms.DialogResult.OK Then
                    update_agerange()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Follows the same confirm, delete, log and reload steps as group removal, using
    ''' CS_CFG_AGERANGE_DELETE and the age range key.
    ''' </summary>
    Private Sub btnAgeRangeRemove_Click(sender As Object, e As EventArgs) Handles btnAgeRangeRemove.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 연령을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If FUNC_MSGBOX.ShowMsg("선택한 연령을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
            Else
                Try
                    Cursor = Cursors.WaitCursor

                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_DELETE",
                                                  {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@AgeRangeKey", intKey)})) > 0 Then
                        ' Reset so later buttons do not act on the deleted age range.
                        intKey = 0
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 연령 삭제", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("선택한 연령이 삭제되었습니다.", MsgBoxStyle.Information)
                        update_agerange()
                    Else
                        FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Text, ex)
                Finally
                    Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike the group reorder, Key1 here is intKey itself. The swap pairs the intended items only
    ''' when intKey belongs to the selected age range.
    ''' </summary>
    Private Sub btnAgeRangeUp_Click(sender As Object, e As EventArgs) Handles btnAgeRangeUp.Click
        If intKey = -1 Or lvAgeRange.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 연령을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim Key2 As Integer = 0

                ' For example, a selection at index 1 swaps with the item at index 0; at index 0
                ' nothing is sent.
                If lvAgeRange.SelectedItems(0).Index > 0 Then
                    Key2 = CInt(RcCode.fnCtype(lvAgeRange.Items(lvAgeRange.SelectedItems(0).Index - 1).Tag).fnCodeRow("AgeRangeKey"))
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_UPDATE_SWAP",
                                               {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@Key1", intKey),
                                                New SqlParameter("@Key2", Key2)})
                    update_agerange()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
    Private Sub btnAgeRangeDown_Click(sender As Object, e As EventArgs) Handles btnAgeRangeDown.Click
        If intKey = -1 Or lvAgeRange.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 연령을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim Key2 As Integer = 0

                ' With 4 items, only indexes 0 to 2 have a neighbour below. Index 3 sends nothing.
                If lvAgeRange.SelectedItems(0).Index < lvAgeRange.Items.Count - 1 Then
                    Key2 = CInt(RcCode.fnCtype(lvAgeRange.Items(lvAgeRange.SelectedItems(0).Index + 1).Tag).fnCodeRow("AgeRangeKey"))
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_UPDATE_SWAP",
                                               {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@Key1", intKey),
                                                New SqlParameter("@Key2", Key2)})
                    update_agerange()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the shared intKey from the TagKey column of the selected item.
    ''' </summary>
    Private Sub lvTag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvTag.SelectedIndexChanged
        intKey = lvTag.fnSelectKey("TagKey")
    End Sub
    Private Sub btnTagAdd_Click(sender As Object, e As EventArgs) Handles btnTagAdd.Click
        sbTagAdd()
    End Sub
    ''' <summary>
    ''' Needs a selected tag as the insert position, which is passed on to sbTagAdd.
    ''' </summary>
    Private Sub btnTagInsert_Click(sender As Object, e As EventArgs) Handles btnTagInsert.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삽입할 위치를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            sbTagAdd(intKey)
        End If
    End Sub
    ''' <summary>
    ''' Same flow as sbGroupAdd, but with frmConfigTagAdd and intTagKey. A list already showing 100
    ''' items blocks the editor.
    ''' </summary>
    Private Sub sbTagAdd(Optional intInsertKey As Integer = 0)
        If lvTag.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim f00 As New frmConfigTagAdd
                f00.intInsertKey = intInsertKey
                If f00.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The new tag key becomes intKey before update_tag reloads the list.
                    intKey = f00.intTagKey
                    update_tag()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnTagModify_Click(sender As Object, e As EventArgs) Handles btnTagModify.Click
        sbTagModify()
    End Sub
    Private Sub lvTag_DoubleClick(sender As Object, e As EventArgs) Handles lvTag.DoubleClick
        sbTagModify()
    End Sub
    ''' <summary>
    ''' Reached from both the modify button and a double-click. It opens frmConfigTagAdd with
    ''' intTagKey set to the selected key.
    ''' </summary>
    Private Sub sbTagModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 태그를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim f00 As New frmConfigTagAdd
                f00.intTagKey = intKey
                If f00.ShowDialog = Windows.Forms.DialogResult.OK Then
                    update_tag()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Follows the same confirm, delete, log and reload steps as group removal, using
    ''' CS_USER_TAG_DELETE and the tag key.
    ''' </summary>
    Private Sub btnTagRemove_Click(sender As Object, e As EventArgs) Handles btnTagRemove.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 태그를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If FUNC_MSGBOX.ShowMsg("선택한 태그를 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
            Else
                Try
                    Cursor = Cursors.WaitCursor

                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_TAG_DELETE",
                                                  {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@TagKey", intKey)})) > 0 Then
                        ' Reset so the deleted tag key is not reused by later buttons.
                        intKey = 0
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 회원 태그 삭제", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("선택한 태그가 삭제되었습니다.", MsgBoxStyle.Information)
                        update_tag()
                    Else
                        FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Text, ex)
                Finally
                    Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' As in the age range reorder, Key1 is intKey, and Key2 is read from the row stored on the
    ''' item above the selection.
    ''' </summary>
    Private Sub btnTagUp_Click(sender As Object, e As EventArgs) Handles btnTagUp.Click
        If intKey = 0 Or lvTag.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 태그를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim Key2 As Integer = 0

                ' For example, a selection at index 2 swaps with index 1; the top item sends
                ' nothing.
                If lvTag.SelectedItems(0).Index > 0 Then
                    Key2 = CInt(RcCode.fnCtype(lvTag.Items(lvTag.SelectedItems(0).Index - 1).Tag).fnCodeRow("TagKey"))
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_TAG_UPDATE_SWAP",
                                               {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@Key1", intKey),
                                                New SqlParameter("@Key2", Key2)})
                    update_tag()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
    Private Sub btnTagDown_Click(sender As Object, e As EventArgs) Handles btnTagDown.Click
        If intKey = 0 Or lvTag.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 태그를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim Key2 As Integer = 0

                ' For example, with 3 tags, index 1 swaps with index 2; index 2 is last and sends
                ' nothing.
                If lvTag.SelectedItems(0).Index < lvTag.Items.Count - 1 Then
                    Key2 = CInt(RcCode.fnCtype(lvTag.Items(lvTag.SelectedItems(0).Index + 1).Tag).fnCodeRow("TagKey"))
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_TAG_UPDATE_SWAP",
                                               {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@Key1", intKey),
                                                New SqlParameter("@Key2", Key2)})
                    update_tag()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the shared intKey from the RegReasonKey column of the selected item.
    ''' </summary>
    Private Sub lvRegReason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvRegReason.SelectedIndexChanged
        intKey = lvRegReason.fnSelectKey("RegReasonKey")
    End Sub
    Private Sub btnRegReasonAdd_Click(sender As Object, e As EventArgs) Handles btnRegReasonAdd.Click
        sbRegReasonAdd()
    End Sub
    ''' <summary>
    ''' Insert needs a selected registration reason, whose key is passed to sbRegReasonAdd as the
    ''' insert position.
    ''' </summary>
    Private Sub btnRegReasonInsert_Click(sender As Object, e As EventArgs) Handles btnRegReasonInsert.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삽입할 위치를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            sbRegReasonAdd(intKey)
        End If
    End Sub

End Class
