' Reloads the list on the selected tab of this control and keeps the selected row's key of each
' list in a field, which the memo delete uses. update_list reaches BackgroundWorker1, which
' marshals the load back onto the UI thread and shows pnlProgress until RunWorkerCompleted hides
' it. blnReloadPending links the three worker handlers: a request that arrives while a load runs
' is queued and started once the load completes. Memo actions check the selection, the memo's
' author and a confirmation before the stored procedure runs, then log the work and reload.
Partial Public Class ucCommunityList
    Inherits uc00UserControl

    Private Sub btnMemoRemove_Click(sender As Object, e As EventArgs) Handles btnMemoRemove.Click
        ' intMemoKey follows the memo list's selection, so an empty selection or a zero key both
        ' count as nothing chosen.
        If intMemoKey = 0 Or (lvMemo.SelectedItems.Count = 0) Then
            ShowMsg("삭제할 메모를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The selected row's LoginKey column must equal the logged-in user's key, so a memo
        ' written by anyone else is refused before the confirmation is shown.
        If VARS_LOGIN_LOGINUSER_KEY <> lvMemo.fnSelectKey("LoginKey") Then
            ShowMsg("본인이 작성한 메모만 수정할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If ShowMsg("선택한 메모를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Exit Sub
        End If
        Try
            ' The returned scalar is not used; only an exception, which goes to fnErrorReport,
            ' marks a failed delete, and then nothing is logged or reloaded.
            fnGetExecProcScalar(SV_MAIN, "CS_USER_MEMO_DELETE", _
                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                New SqlClient.SqlParameter("@MemoKey", intMemoKey) _
                                )
            fnAddWorking(WORK_DELETE, "메모 삭제", 0, 0, 0, 0, False)
            ' update_list reloads the selected tab, which brings in the memo list without the
            ' deleted row and resets intMemoKey through its selection event.
            update_list()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemoGroup_Click(sender As Object, e As EventArgs) Handles btnMemoGroup.Click
        Try
            Dim frm As New frmPrivateMemoGroupList
            frm.ShowDialog()
            ' The items are cleared before the combo is filled again, so groups edited in the
            ' dialog replace the old entries instead of being appended to them.
            cboMemoGroup.Items.Clear()
            fnSetAutoComboMemoGroup(cboMemoGroup, "메모 분류")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemoExcel_Click(sender As Object, e As EventArgs) Handles btnMemoExcel.Click
        ' The code page for the export comes from user settings, not from the list.
        RiverControl.RcExcel.fnExcelOutput(lvMemo, "메모", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "메모 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub lvPlan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPlan.SelectedIndexChanged
        intPlanKey = lvPlan.fnSelectKey("PlanKey")
        intPlanGroupKey = lvPlan.fnSelectKey("PlanGroupKey")
    End Sub

    Private Sub lvBizLog_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBizLog.SelectedIndexChanged
        intBizLogKey = lvBizLog.fnSelectKey("BizLogKey")
    End Sub

    Private Sub lvStaffHoliday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaffHoliday.SelectedIndexChanged
        intHolidayKey = lvStaffHoliday.fnSelectKey("HolidayKey")
    End Sub

    Private Sub lvBoardDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBoardDiv.SelectedIndexChanged
        ' An empty selection sets the category to 0 and returns without a reload.
        If lvBoardDiv.SelectedItems.Count = 0 Then
            intCategoryKey = 0
            Exit Sub
        End If
        Try
            ' The category key is read from the item's Tag only when that code holds it; otherwise
            ' it falls back to 0.
            With RiverControl.RcCode.fnCtype(lvBoardDiv.SelectedItems(0).Tag)
                If (.fnCodeExists("CategoryKey") = True) Then
                    intCategoryKey = .fnCodeRow("CategoryKey")
                Else
                    intCategoryKey = 0
                End If
            End With
            ' A new category reloads the board tab, so its article list follows the chosen
            ' category.
            update_list()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub lvBoard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBoard.SelectedIndexChanged
        intBoardArticleKey = lvBoard.fnSelectKey("ArticleKey")
    End Sub

    Private Sub lvSun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMon.SelectedIndexChanged, lvTue.SelectedIndexChanged, lvWed.SelectedIndexChanged, lvThu.SelectedIndexChanged, lvFri.SelectedIndexChanged, lvSat.SelectedIndexChanged, lvSun.SelectedIndexChanged
        ' One handler serves the seven weekday lists, so the key is that of whichever day's list
        ' changed last.
        intTimeTableKey = DirectCast(sender, RiverControl.RiverLsitView).fnSelectKey("TimeTableKey")
    End Sub

    Private Sub lvMemo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemo.SelectedIndexChanged
        intMemoKey = lvMemo.fnSelectKey("MemoKey")
        If intMemoKey > 0 Then
            ' Contents are stored with LF line ends; turning them into CRLF keeps the line breaks
            ' in the Windows text box.
            txtMemoContents.Text = lvMemo.fnSelectKey("MemoContents").ToString.Replace(vbLf, vbCrLf)
        Else
            txtMemoContents.Text = ""
        End If
    End Sub

    Private Sub ucCommunityList_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' Each weekday list has one column, kept as wide as its list whenever the control is
        ' resized.
        sbInitColumnSize()
    End Sub

    Private Sub sbInitColumnSize()
        chSun.Width = lvSun.Width
        chMon.Width = lvMon.Width
        chTue.Width = lvTue.Width
        chWed.Width = lvWed.Width
        chThu.Width = lvThu.Width
        chFri.Width = lvFri.Width
        chSat.Width = lvSat.Width
    End Sub


    Private Sub rsPlanViewDiv_CheckedChanged() Handles rsPlanViewDiv.CheckedChanged
        ' Exactly one of the calendar and the plan list is visible at a time.
        UcCalendar1.Visible = rsPlanViewDiv.Checked
        lvPlan.Visible = Not rsPlanViewDiv.Checked
    End Sub

    ''' <summary>
    ''' Loads the selected tab through BackgroundWorker1, as the other list controls do. Calls made
    ''' before Load has finished are ignored; one made while a load runs asks it to stop, and
    ''' another load starts when that run completes.
    ''' </summary>
    Private Sub update_list()
        If FORM_LOAD_COMPLETE_TF Then
            If BackgroundWorker1.IsBusy Then
                blnReloadPending = True
                BackgroundWorker1.CancelAsync()
            Else
                ' The UpdateList methods count intWork up without resetting it.
                intWork = 0
                intWorkRate = 0
                txtRate.Text = "0"
                pnlProgress.Visible = True
                pnlProgress.BringToFront()
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try
            ' Only the tab selected when the run starts is loaded.
            Select Case TabControl1.SelectedTab.Name
                Case tabBizPlan.Name
                    UpdateList_Plan()
                Case tabBizLog.Name
                    UpdateList_BizLog()
                Case tabStaffAttend.Name
                    UpdateList_StaffAttend()
                Case tabStaffHoliday.Name
                    UpdateList_StaffHoliday()
                Case tabStaffPay.Name
                    UpdateList_StaffPay()
                Case tabBoard.Name
                    ' Categories load first, so the category key their selection events set is in
                    ' place before the articles are read.
                    UpdateList_BoardCategory()
                    UpdateList_BoardArticle()
                Case tabBell.Name
                    UpdateList_Time()
                Case tabMemo.Name
                    UpdateList_Memo()
            End Select
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
        ' Calls the load made itself (the category list it fills fires its own events) ask for no reload.
        blnReloadPending = False
                                 End Sub))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The percentage is shown both on the bar and as text.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False
        ' A reload requested during the run starts only now, after the worker is done; the flag is
        ' cleared first so the new run starts with nothing queued.
        If blnReloadPending Then
            blnReloadPending = False
            update_list()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Changing tabs loads only the tab just selected.
        update_list()
    End Sub

End Class
