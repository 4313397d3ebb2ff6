''' <summary>
''' Settings form for five staff code lists: a menu list view picks which panel is shown, and each
''' panel lists, adds, edits, deletes and reorders its entries through stored procedures keyed by
''' the logged-in user. Load fills the menu and selects its start entry. The menu's selection
''' handler then hides every panel, shows the one for the entry's tag and calls the matching update_
''' routine to refill that panel's list view from the database. All five panels share the single
''' field intKey: each list's selection handler writes the chosen row's key into it, the modify,
''' remove and up/down handlers read it, and every reload reselects the row carrying that key.
''' Because of this sharing, intKey is zeroed whenever the menu entry changes and after a successful
''' delete, so a key from one list never drives an action or a reselection in another.
''' </summary>
Public Class frmConfigStaff
    ''' <summary>
    ''' Tag letter (A to E) of the menu entry now shown; it decides which panel and which reload
    ''' routine the menu handler picks.
    ''' </summary>
    Dim strCurrentMenuIndex As String = ""
    ''' <summary>
    ''' Index of the menu entry Load selects at start; at its initial 0 that is the first entry,
    ''' tagged A.
    ''' </summary>
    Dim intDisplayIndex As Integer = 0
    ''' <summary>
    ''' Key of the selected row in the visible panel's list, or 0 when none is chosen; the modify,
    ''' remove and move handlers refuse to act while it is 0, and each reload reselects the row with
    ''' this key.
    ''' </summary>
    Dim intKey As Integer = 0
    ''' <summary>
    ''' Fills the menu list view with one entry per panel, each tagged with the letter
    ''' lvConfig_SelectedIndexChanged switches on; errors while filling go to fnErrorReport, and the
    ''' cursor is restored in Finally either way.
    ''' </summary>
    Private Sub frmServiceInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The five entries are added only when VARS_LOGIN_LOGINUSER_KEY is 0 or
            ' VARS_ADMIN_PERMIT_TF is set; otherwise the menu stays empty, so there is no entry to
            ' select and no update_ routine runs.
            If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Then
                ' Tags A to E must match the Case labels in lvConfig_SelectedIndexChanged and any
                ' value passed to ViewPnlConfig; a tag with no Case leaves every panel hidden.
                lvConfig.Items.Add("부서", 0).Tag = "A"
                lvConfig.Items.Add("직위", 0).Tag = "B"
                lvConfig.Items.Add("직책", 0).Tag = "C"
                lvConfig.Items.Add("고용 형태", 0).Tag = "D"
                lvConfig.Items.Add("급여 항목", 0).Tag = "E"
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' Selecting this entry raises lvConfig_SelectedIndexChanged, which shows and loads the
        ' first panel. It sits outside the Try and is skipped when the menu holds no entry at
        ' intDisplayIndex.
        If intDisplayIndex < lvConfig.Items.Count Then lvConfig.Items(intDisplayIndex).Selected = True
    End Sub

    ''' <summary>
    ''' Switches the visible panel to match the chosen menu entry and reloads that panel's list.
    ''' </summary>
    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' A ListView also raises this event when the old entry is deselected, before the new one
        ' is selected; with nothing selected there is no tag to read, so the handler returns.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub
        Try
            strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString
            ' Zeroing the shared key keeps a row key chosen in the previous panel from being used
            ' by this panel's buttons or reselected by its reload.
            intKey = 0

            ' All five panels are hidden first, so exactly one is left visible after the Select
            ' Case, or none for an unknown tag.
            pnlGroupList.Visible = False
            pnlGradeList.Visible = False
            pnlPositionList.Visible = False
            pnlWorkTypeList.Visible = False
            pnlPayDetailList.Visible = False

            ' For example, choosing the entry tagged C shows pnlPositionList and runs
            ' update_position, which lists the rows with none selected because intKey was just set
            ' to 0.
            Select Case strCurrentMenuIndex
                Case "A"
                    pnlGroupList.Visible = True
                    update_group()
                Case "B"
                    pnlGradeList.Visible = True
                    update_grade()
                Case "C"
                    pnlPositionList.Visible = True
                    update_position()
                Case "D"
                    pnlWorkTypeList.Visible = True
                    update_worktype()
                Case "E"
                    pnlPayDetailList.Visible = True
                    update_payitem()
                ' Any other tag leaves all panels hidden and loads nothing.
                Case Else
            End Select
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Selects the menu entry whose Tag equals ItemIndex, which raises
    ''' lvConfig_SelectedIndexChanged and so shows and reloads that panel. When no tag matches, the
    ''' selection and panels stay as they were.
    ''' </summary>
    Private Sub ViewPnlConfig(ByVal ItemIndex As String)
        For Each lvItem As ListViewItem In lvConfig.Items
            If lvItem.Tag.ToString = ItemIndex Then
                lvItem.Selected = True
                Exit For
            End If
        Next
    End Sub

#Region "부서"
    ''' <summary>
    ''' Reloads lvGroup from CS_LOGINUSER_LOGINGROUP_SELECT for the logged-in user, one item per
    ''' returned row in row order, and reselects the row whose LoginGroupKey equals intKey. The
    ''' other four update_ routines follow the same steps with their own procedure, list and key
    ''' column.
    ''' </summary>
    Private Sub update_group()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The procedure gets only the user key. The list shows rows in the order the procedure
            ' returns them, and the up/down handlers depend on that order, because they pick the
            ' neighbor to swap with by list index.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGROUP_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' BeginUpdate suspends repainting while the list is cleared and refilled; the matching
            ' EndUpdate sits in Finally, so painting resumes even when the query or a row throws.
            lvGroup.BeginUpdate()
            lvGroup.Items.Clear()
            ' An empty result leaves the list cleared with nothing selected.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvGroup.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    ' The Tag keeps the whole DataRow inside an RcCode, and the up/down handlers
                    ' read a neighbor's key column back from it through fnCodeRow.
                    lvItem.Tag = New RiverControl.RcCode("", dr)
                    lvItem.Text = dr.Item("LoginGroupName").ToString
                    ' Matching intKey keeps the user's row selected across a reload. After an edit
                    ' or a move intKey still holds that row's key, so with keys 4, 9, 2 and intKey
                    ' 9 the second item is reselected and scrolled into view. CInt throws on a
                    ' null key; the Catch then reports it, and the rows added so far stay in the
                    ' list.
                    If intKey = CInt(dr.Item("LoginGroupKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If

                    lvItem = Nothing
                Next
            End If

        Catch ex As Exception
            ' Failures are reported, not rethrown, so the caller carries on with whatever the list
            ' now holds.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvGroup.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as update_group for lvGrade, using CS_LOGINUSER_LOGINGRADE_SELECT, showing
    ''' LoginGradeName and matching intKey against LoginGradeKey.
    ''' </summary>
    Private Sub update_grade()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGRADE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvGrade.BeginUpdate()
            lvGrade.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvGrade.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RiverControl.RcCode("", dr)
                    lvItem.Text = dr.Item("LoginGradeName").ToString
                    ' Reselects the grade row whose key is still in intKey after an edit or a
                    ' move.
                    If intKey = CInt(dr.Item("LoginGradeKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If

                    lvItem = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvGrade.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for lvPosition, with CS_LOGINUSER_LOGINPOSITION_SELECT, showing LoginPositionName
    ''' and matching LoginPositionKey.
    ''' </summary>
    Private Sub update_position()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINPOSITION_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvPosition.BeginUpdate()
            lvPosition.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvPosition.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RiverControl.RcCode("", dr)
                    lvItem.Text = dr.Item("LoginPositionName").ToString
                    If intKey = CInt(dr.Item("LoginPositionKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If

                    lvItem = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPosition.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Same steps for lvWorkType, with CS_LOGINUSER_WORKTYPE_SELECT, showing WorkTypeName and
    ''' matching WorkTypeKey.
    ''' </summary>
    Private Sub update_worktype()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_WORKTYPE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvWorkType.BeginUpdate()
            lvWorkType.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvWorkType.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RiverControl.RcCode("", dr)
                    lvItem.Text = dr.Item("WorkTypeName").ToString
                    If intKey = CInt(dr.Item("WorkTypeKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If

                    lvItem = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvWorkType.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Reloads lvPayItem like the other routines, but each item has two columns: a type label as
    ''' the item text and PayItemName as a sub item.
    ''' </summary>
    Private Sub update_payitem()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvPayItem.BeginUpdate()
            lvPayItem.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvPayItem.Items.Add("", 0)
                    ' With UseItemStyleForSubItems off, the ForeColor set below colors only the
                    ' type label in the first column, and the name sub item keeps its own style.
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RiverControl.RcCode("", dr)

                    ' A PayItemType of 1 shows 지급 in orange-red and 2 shows 공제 in blue; any other
                    ' value gives a blank label in the default color.
                    If dr.Item("PayItemType") = 1 Then
                        lvItem.Text = "지급"
                        lvItem.ForeColor = Color.OrangeRed
                    ElseIf dr.Item("PayItemType") = 2 Then
                        lvItem.Text = "공제"
                        lvItem.ForeColor = Color.DodgerBlue
                    Else
                        lvItem.Text = ""
                    End If
                    ' The name always goes into the second column, so the columns stay aligned
                    ' even when the label is blank.
                    lvItem.SubItems.Add(dr.Item("PayItemName").ToString)

                    ' Reselection works as in update_group, matched on PayItemKey.
                    If intKey = CInt(dr.Item("PayItemKey")) Then
                        lvItem.Selected = True
                        lvItem.EnsureVisible()
                    End If

                    lvItem = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPayItem.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Copies the value fnSelectKey returns for the LoginGroupKey column into the shared intKey,
    ''' which the group's modify, remove and move handlers read and update_group matches on reload.
    ''' </summary>
    Private Sub lvGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvGroup.SelectedIndexChanged
        intKey = lvGroup.fnSelectKey("LoginGroupKey")
    End Sub
    ''' <summary>
    ''' Opens frmStaffGroupAdd through its parameterless constructor, unlike the keyed call used for
    ''' editing. On OK the list reloads, and the row selected before, still in intKey, stays
    ''' selected.
    ''' </summary>
    Private Sub btnGroupAdd_Click(sender As Object, e As EventArgs) Handles btnGroupAdd.Click
        ' The add is refused once the list shows 100 items, checked before the dialog opens; the
        ' count is what the last update_group loaded.
        If lvGroup.Items.Count = 100 Then FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffGroupAdd
            ' Any result other than OK, such as closing the dialog, skips the reload.
            If frmChild.ShowDialog() = DialogResult.OK Then update_group()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnGroupModify_Click(sender As Object, e As EventArgs) Handles btnGroupModify.Click
        sbGroupModify()
    End Sub
    Private Sub lvGroup_DoubleClick(sender As Object, e As EventArgs) Handles lvGroup.DoubleClick
        sbGroupModify()
    End Sub
    ''' <summary>
    ''' Shared by the Modify button and a double-click on the list. Opens frmStaffGroupAdd with
    ''' intKey and reloads on OK; intKey still holds the edited row's key, so that row stays
    ''' selected.
    ''' </summary>
    Private Sub sbGroupModify()
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 부서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffGroupAdd(intKey)
            If frmChild.ShowDialog() = DialogResult.OK Then update_group()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected group through CS_LOGINUSER_LOGINGROUP_DELETE after confirmation,
    ''' treating a scalar result above 0 as success.
    ''' </summary>
    Private Sub btnGroupRemove_Click(sender As Object, e As EventArgs) Handles btnGroupRemove.Click
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 부서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        ' Only an explicit No cancels; any other result from ShowMsg goes ahead with the delete.
        If FUNC_MSGBOX.ShowMsg("선택한 부서를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intValue As Integer
            intValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGROUP_DELETE",
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@LoginGroupKey", intKey))
            ' On success intKey is zeroed before the reload, so the reload does not try to
            ' reselect the removed key. A result of 0 or less keeps intKey and the list as they
            ' were and shows the generic error message.
            If intValue > 0 Then
                intKey = 0
                ' Writes a delete entry to the work log; every remove handler in this form passes
                ' the same four zeros and False.
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 부서 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 부서가 삭제되었습니다.", MsgBoxStyle.Information)
                update_group()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected group up one place by swapping it with the item directly above through
    ''' CS_LOGINUSER_LOGINGROUP_UPDATE_SWAP, then reloads. intKey still holds the moved row's key,
    ''' so that row is reselected at its new position.
    ''' </summary>
    Private Sub btnGroupUp_Click(sender As Object, e As EventArgs) Handles btnGroupUp.Click
        ' Both a non-zero key and a live list selection are needed, because the neighbor is found
        ' from the selected item's index.
        If intKey = 0 Or lvGroup.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 부서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' The top item has no neighbor above, so at index 0 nothing is sent and no message is
            ' shown.
            If lvGroup.SelectedItems(0).Index > 0 Then
                ' Example: with keys 7, 12, 5 and 12 selected at index 1, intSelectedKey is 7,
                ' read from index 0; the swap gets Key1 12 and Key2 7, and the reload reselects 12
                ' wherever the returned order puts it.
                intSelectedKey = RiverControl.RcCode.fnCtype(lvGroup.Items(lvGroup.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("LoginGroupKey")
                ' The swap's scalar result is not checked; the reload simply shows the order the
                ' database now returns.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGROUP_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_group()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of btnGroupUp_Click that swaps the selected group with the item directly below.
    ''' </summary>
    Private Sub btnGroupDown_Click(sender As Object, e As EventArgs) Handles btnGroupDown.Click
        If intKey = 0 Or lvGroup.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 부서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' The last item, at index Count - 1, has no neighbor below, so nothing happens for it.
            If lvGroup.SelectedItems(0).Index < lvGroup.Items.Count - 1 Then
                ' With keys 7, 12, 5 and 12 selected at index 1, the neighbor is at index 2, so
                ' Key2 is 5.
                intSelectedKey = RiverControl.RcCode.fnCtype(lvGroup.Items(lvGroup.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("LoginGroupKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGROUP_UPDATE_SWAP",
                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                       New SqlClient.SqlParameter("@Key1", intKey),
                       New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_group()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Stores the selected grade's LoginGradeKey in the shared intKey for the grade buttons and for
    ''' reselection in update_grade.
    ''' </summary>
    Private Sub lvGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvGrade.SelectedIndexChanged
        intKey = lvGrade.fnSelectKey("LoginGradeKey")
    End Sub
    ''' <summary>
    ''' Adds a grade through the parameterless frmStaffGradeAdd, refused at 100 listed items;
    ''' reloads only on OK.
    ''' </summary>
    Private Sub btnGradeAdd_Click(sender As Object, e As EventArgs) Handles btnGradeAdd.Click
        If lvGrade.Items.Count = 100 Then FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffGradeAdd
            If frmChild.ShowDialog() = DialogResult.OK Then update_grade()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnGradeModify_Click(sender As Object, e As EventArgs) Handles btnGradeModify.Click
        sbGradeModify()
    End Sub
    Private Sub lvGrade_DoubleClick(sender As Object, e As EventArgs) Handles lvGrade.DoubleClick
        sbGradeModify()
    End Sub
    ''' <summary>
    ''' Shared edit path for the Modify button and a double-click on lvGrade; the keyed dialog edits
    ''' the row in intKey, and the reload keeps it selected.
    ''' </summary>
    Private Sub sbGradeModify()
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 직위를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffGradeAdd(intKey)
            If frmChild.ShowDialog() = DialogResult.OK Then update_grade()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected grade through CS_LOGINUSER_LOGINGRADE_DELETE after a final
    ''' confirmation; proceeds unless the answer is No.
    ''' </summary>
    Private Sub btnGradeRemove_Click(sender As Object, e As EventArgs) Handles btnGradeRemove.Click
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 직위를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If FUNC_MSGBOX.ShowMsg("선택한 직위를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intValue As Integer
            intValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGRADE_DELETE",
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@LoginGradeKey", intKey))
            ' A result above 0 counts as deleted: intKey is cleared so nothing is reselected, the
            ' work log gets a grade delete entry, and the list reloads.
            If intValue > 0 Then
                intKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 직위 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 직위가 삭제되었습니다.", MsgBoxStyle.Information)
                update_grade()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the selected grade with the one above through CS_LOGINUSER_LOGINGRADE_UPDATE_SWAP,
    ''' then reloads with the same row reselected.
    ''' </summary>
    Private Sub btnGradeUp_Click(sender As Object, e As EventArgs) Handles btnGradeUp.Click
        If intKey = 0 Or lvGrade.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 직위를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' The first grade cannot move up, so index 0 is skipped without a message.
            If lvGrade.SelectedItems(0).Index > 0 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvGrade.Items(lvGrade.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("LoginGradeKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGRADE_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_grade()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the selected grade with the one below, using the same procedure as the up handler with
    ''' the neighbor at Index + 1.
    ''' </summary>
    Private Sub btnGradeDown_Click(sender As Object, e As EventArgs) Handles btnGradeDown.Click
        If intKey = 0 Or lvGrade.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 직위를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' The last grade cannot move down, so that case does nothing.
            If lvGrade.SelectedItems(0).Index < lvGrade.Items.Count - 1 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvGrade.Items(lvGrade.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("LoginGradeKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINGRADE_UPDATE_SWAP",
                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                       New SqlClient.SqlParameter("@Key1", intKey),
                       New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_grade()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Stores the selected position's LoginPositionKey in the shared intKey.
    ''' </summary>
    Private Sub lvPosition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPosition.SelectedIndexChanged
        intKey = lvPosition.fnSelectKey("LoginPositionKey")
    End Sub
    ''' <summary>
    ''' Adds a position through the parameterless frmStaffPositionAdd, refused at 100 listed items;
    ''' reloads only on OK.
    ''' </summary>
    Private Sub btnPositionAdd_Click(sender As Object, e As EventArgs) Handles btnPositionAdd.Click
        If lvPosition.Items.Count = 100 Then FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffPositionAdd
            If frmChild.ShowDialog() = DialogResult.OK Then update_position()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnPositionModify_Click(sender As Object, e As EventArgs) Handles btnPositionModify.Click
        sbPositionModify()
    End Sub
    Private Sub lvPosition_DoubleClick(sender As Object, e As EventArgs) Handles lvPosition.DoubleClick
        sbPositionModify()
    End Sub
    ''' <summary>
    ''' Shared edit path for the Modify button and a double-click on lvPosition, opening
    ''' frmStaffPositionAdd with intKey.
    ''' </summary>
    Private Sub sbPositionModify()
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 직책을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffPositionAdd(intKey)
            If frmChild.ShowDialog() = DialogResult.OK Then update_position()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected position after confirmation and reports success only when the
    ''' procedure's scalar is above 0.
    ''' </summary>
    Private Sub btnPositionRemove_Click(sender As Object, e As EventArgs) Handles btnPositionRemove.Click
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 직책을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If FUNC_MSGBOX.ShowMsg("선택한 직책을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intValue As Integer
            ' Sends the user key and the selected row's key as @LoginPositionKey; the scalar
            ' result decides which message follows.
            intValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINPosition_DELETE",
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@LoginPositionKey", intKey))
            If intValue > 0 Then
                intKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 직책 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 직책이 삭제되었습니다.", MsgBoxStyle.Information)
                update_position()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the selected position with the one above through
    ''' CS_LOGINUSER_LOGINPOSITION_UPDATE_SWAP; the top item is skipped.
    ''' </summary>
    Private Sub btnPositionUp_Click(sender As Object, e As EventArgs) Handles btnPositionUp.Click
        If intKey = 0 Or lvPosition.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 직책을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            If lvPosition.SelectedItems(0).Index > 0 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvPosition.Items(lvPosition.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("LoginPositionKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINPOSITION_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_position()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the selected position with the one below; the reload reselects it because intKey is
    ''' unchanged.
    ''' </summary>
    Private Sub btnPositionDown_Click(sender As Object, e As EventArgs) Handles btnPositionDown.Click
        If intKey = 0 Or lvPosition.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 직책을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' Only items above the last index have a neighbor below to swap with.
            If lvPosition.SelectedItems(0).Index < lvPosition.Items.Count - 1 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvPosition.Items(lvPosition.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("LoginPositionKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINPOSITION_UPDATE_SWAP",
                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                       New SqlClient.SqlParameter("@Key1", intKey),
                       New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_position()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Stores the selected employment type's WorkTypeKey in the shared intKey.
    ''' </summary>
    Private Sub lvWorkType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvWorkType.SelectedIndexChanged
        intKey = lvWorkType.fnSelectKey("WorkTypeKey")
    End Sub
    ''' <summary>
    ''' Adds an employment type through the parameterless frmStaffWorkTypeAdd, refused at 100 listed
    ''' items; reloads only on OK.
    ''' </summary>
    Private Sub btnWorkTypeAdd_Click(sender As Object, e As EventArgs) Handles btnWorkTypeAdd.Click
        If lvWorkType.Items.Count = 100 Then FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffWorkTypeAdd
            If frmChild.ShowDialog() = DialogResult.OK Then update_worktype()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnWorkTypeModify_Click(sender As Object, e As EventArgs) Handles btnWorkTypeModify.Click
        sbWorkTypeModify()
    End Sub
    Private Sub lvWorkType_DoubleClick(sender As Object, e As EventArgs) Handles lvWorkType.DoubleClick
        sbWorkTypeModify()
    End Sub
    ''' <summary>
    ''' Shared edit path for the Modify button and a double-click on lvWorkType, opening
    ''' frmStaffWorkTypeAdd with intKey.
    ''' </summary>
    Private Sub sbWorkTypeModify()
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 고용 형태를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffWorkTypeAdd(intKey)
            If frmChild.ShowDialog() = DialogResult.OK Then update_worktype()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected employment type through CS_LOGINUSER_WORKTYPE_DELETE after
    ''' confirmation.
    ''' </summary>
    Private Sub btnWorkTypeRemove_Click(sender As Object, e As EventArgs) Handles btnWorkTypeRemove.Click
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 고용 형태를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If FUNC_MSGBOX.ShowMsg("선택한 고용 형태를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intValue As Integer
            intValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_WORKTYPE_DELETE",
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@WorkTypeKey", intKey))
            ' On a result above 0 the key is cleared, the delete is logged and the list reloads;
            ' otherwise the generic error is shown and the selection is kept.
            If intValue > 0 Then
                intKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 고용 형태 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 고용 형태가 삭제되었습니다.", MsgBoxStyle.Information)
                update_worktype()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected employment type with the one above through
    ''' CS_LOGINUSER_WORKTYPE_UPDATE_SWAP, then reloads.
    ''' </summary>
    Private Sub btnWorkTypeUp_Click(sender As Object, e As EventArgs) Handles btnWorkTypeUp.Click
        If intKey = 0 Or lvWorkType.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 고용 형태를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            If lvWorkType.SelectedItems(0).Index > 0 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvWorkType.Items(lvWorkType.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("WorkTypeKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_WORKTYPE_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_worktype()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected employment type with the one below; the neighbor's key comes from the
    ''' RcCode row in its Tag.
    ''' </summary>
    Private Sub btnWorkTypeDown_Click(sender As Object, e As EventArgs) Handles btnWorkTypeDown.Click
        If intKey = 0 Or lvWorkType.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 고용 형태를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' Only items above the last index have a neighbor below to swap with.
            If lvWorkType.SelectedItems(0).Index < lvWorkType.Items.Count - 1 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvWorkType.Items(lvWorkType.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("WorkTypeKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_WORKTYPE_UPDATE_SWAP",
                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                       New SqlClient.SqlParameter("@Key1", intKey),
                       New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_worktype()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Stores the selected pay item's PayItemKey in the shared intKey.
    ''' </summary>
    Private Sub lvPayItem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayItem.SelectedIndexChanged
        intKey = lvPayItem.fnSelectKey("PayItemKey")
    End Sub

    ''' <summary>
    ''' Adds a pay item through the parameterless frmStaffPayItemAdd, refused at 100 listed items;
    ''' reloads only on OK.
    ''' </summary>
    Private Sub btnPayItemAdd_Click(sender As Object, e As EventArgs) Handles btnPayItemAdd.Click
        If lvPayItem.Items.Count = 100 Then FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffPayItemAdd
            If frmChild.ShowDialog() = DialogResult.OK Then update_payitem()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPayItemModify_Click(sender As Object, e As EventArgs) Handles btnPayItemModify.Click
        sbPayItemModify()
    End Sub
    Private Sub lvPayItem_DoubleClick(sender As Object, e As EventArgs) Handles lvPayItem.DoubleClick
        sbPayItemModify()
    End Sub
    ''' <summary>
    ''' Shared edit path for the Modify button and a double-click on lvPayItem, opening
    ''' frmStaffPayItemAdd with intKey.
    ''' </summary>
    Private Sub sbPayItemModify()
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 급여 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim frmChild As New frmStaffPayItemAdd(intKey)
            If frmChild.ShowDialog() = DialogResult.OK Then update_payitem()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected pay item through CS_LOGINUSER_PAYITEM_DELETE after a final
    ''' confirmation.
    ''' </summary>
    Private Sub btnPayItemRemove_Click(sender As Object, e As EventArgs) Handles btnPayItemRemove.Click
        If intKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 급여 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If FUNC_MSGBOX.ShowMsg("선택한 급여 항목을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intValue As Integer
            intValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_DELETE",
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@PayItemKey", intKey))
            ' A scalar above 0 means deleted: intKey is cleared, the delete is logged, the user is
            ' told and update_payitem refills the list with no selection.
            If intValue > 0 Then
                intKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 급여 항목 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 급여 항목이 삭제되었습니다.", MsgBoxStyle.Information)
                update_payitem()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected pay item with the one above through CS_LOGINUSER_PAYITEM_UPDATE_SWAP,
    ''' whatever the two items' types are.
    ''' </summary>
    Private Sub btnPayItemUp_Click(sender As Object, e As EventArgs) Handles btnPayItemUp.Click
        If intKey = 0 Or lvPayItem.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 급여 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            If lvPayItem.SelectedItems(0).Index > 0 Then
                ' The neighbor's key is read from the RcCode row in the Tag, not from the
                ' displayed columns, which hold only the type label and the name.
                intSelectedKey = RiverControl.RcCode.fnCtype(lvPayItem.Items(lvPayItem.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("PayItemKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSelectedKey))
                update_payitem()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected pay item with the one below through the same procedure.
    ''' </summary>
    Private Sub btnPayItemDown_Click(sender As Object, e As EventArgs) Handles btnPayItemDown.Click
        If intKey = 0 Or lvPayItem.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("순서를 변경할 급여 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim intSelectedKey As Integer = 0
            ' Only items above the last index have a neighbor below to swap with.
            If lvPayItem.SelectedItems(0).Index < lvPayItem.Items.Count - 1 Then
                intSelectedKey = RiverControl.RcCode.fnCtype(lvPayItem.Items(lvPayItem.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("PayItemKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_UPDATE_SWAP",
                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                       New SqlClient.SqlParameter("@Key1", intKey),
                       New SqlClient.SqlParameter("@Key2", intSelectedKey))
                ' intKey still holds the moved item's key, so the reload reselects it and scrolls
                ' it into view.
                update_payitem()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
