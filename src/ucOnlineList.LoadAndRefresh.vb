' Loads and refreshes the online list control's tabs. On load it fills the join-status filter,
' enables the SMS button from the menu flags, marks the form as loaded, reads the app settings
' through update_app, and then calls update_list. update_list clears the selection keys and
' progress counters, shows the progress panel and starts BackgroundWorker1. Its DoWork updates the
' new-data badges and fills only the list for the selected tab. Tab changes and fnCallRefresh use
' the same path, and a request made during a load is kept in blnReloadPending for
' RunWorkerCompleted to replay.
Partial Public Class ucOnlineList
    Inherits uc00UserControl

    Public WithEvents btnMemberReqPush As RiverControl.RiverButtonTop
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Panel11 As System.Windows.Forms.Panel
    Public WithEvents Panel12 As System.Windows.Forms.Panel
    Public WithEvents btnPushAppMemberInfo As RiverControl.RiverButtonTop
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents btnPushMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnPushRefresh As RiverControl.RiverButtonTop
    Public WithEvents btnTalkSendSms As RiverControl.RiverButtonTop
    Public WithEvents imgNew As System.Windows.Forms.ImageList
    Public WithEvents btnNorlaLioAppMsgSend As RiverControl.RiverButtonTop
    Public WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set only when update_list finds the worker busy, and cleared in RunWorkerCompleted, so any
    ''' number of requests during one load lead to a single extra reload.
    ''' </summary>
    Private blnReloadPending As Boolean = False

#Region "폼로드"

    Private Sub ucOnlineList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first entry is the choice for every status, and it is selected as the default below.
        cboJoinStatus.Items.Add(New RiverControl.RcCode("전체 상태", ""))
        cboJoinStatus.Items.Add(New RiverControl.RcCode("요청", "REQ"))
        cboJoinStatus.Items.Add(New RiverControl.RcCode("등록", "COM"))
        cboJoinStatus.Items.Add(New RiverControl.RcCode("거절", "REJ"))
        cboJoinStatus.Items.Add(New RiverControl.RcCode("취소", "CANCEL"))
        cboJoinStatus.SelectedIndex = 0

        ' Both menu flags must be True for the button to be enabled.
        btnTalkSendSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF

        ' Must be set before update_list, which exits while this flag is False. update_app is
        ' passed True so that a missing settings row opens the configuration button instead of
        ' only disabling buttons.
        FORM_LOAD_COMPLETE_TF = True
        Call update_app(True)

        Call update_list()

    End Sub

    Public Sub fnCallRefresh()
        Call update_list()
    End Sub
#End Region


#Region "리스트 업데이트"
    Private Sub update_list()

        ' Calls that arrive before the load handler finishes, such as tab events raised while the
        ' control is built, do nothing.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        ' A refresh requested while a load is running cancels that load, and another load then
        ' starts when it completes, so the newly selected tab is loaded.
        If BackgroundWorker1.IsBusy Then
            blnReloadPending = True
            BackgroundWorker1.CancelAsync()
            Exit Sub
        End If

        ' Cleared so that no key from the previously shown list survives the rebuild.
        intAppMemberKey = 0
        strAppMemberName = ""
        intMemberKey = 0
        strMemberName = ""
        intDataKey = 0

        ' intWork counts the rows added by the list fillers, which turn it into the percentage
        ' they report.
        intWork = 0
        intWorkRate = 0
        txtRate.Text = "0"
        pnlProgress.Visible = True
        pnlProgress.BringToFront()

        BackgroundWorker1.RunWorkerAsync()


    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' The lists are filled on the UI thread, as they touch its controls.
        Invoke(New MethodInvoker(Sub()
        Try

            Call update_newdata()

            ' Tabs are matched by Name, and only the selected tab's list is filled. A tab that
            ' matches none of these names gets only the badge update.
            If TabControl1.SelectedTab.Name = tabNotice.Name Then
                Call UpdateList_Notice()
            ElseIf TabControl1.SelectedTab.Name = tabCustomerList.Name Then
                Call UpdateList_Customer()
            ElseIf TabControl1.SelectedTab.Name = tabMemberReq.Name Then
                Call UpdateList_MemberReq()
            ElseIf TabControl1.SelectedTab.Name = tabAlbum.Name Then
                Call UpdateList_Album()
            ElseIf TabControl1.SelectedTab.Name = tabPushList.Name Then
                Call UpdateList_Push()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
                                 End Sub))

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The filler reports percentages from 0 to 100. For example, the 3rd of 4 rows gives 75.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False

        ' Replays at most one deferred refresh, which reads the tab that is selected at that
        ' moment.
        If blnReloadPending = True Then
            blnReloadPending = False
            update_list()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Call update_list()
    End Sub


    ''' <summary>
    ''' Reads the logged-in user's app settings. AppUseTF enables the add and send buttons, and the
    ''' customer and album tabs are disposed unless both flags of their pair are True. With no rows,
    ''' blnConfirmTF decides between opening setup and disabling the buttons.
    ''' </summary>
    Private Sub update_app(Optional ByVal blnConfirmTF As Boolean = False)
        Dim drRow As DataRow = Nothing

        Try

            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_SELECT", _
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then

                ' If several rows come back, the last row's values win for the name and the
                ' buttons, but a tab disposed by any row stays gone.
                For Each drRow In dt.Rows
                    strMemPopName = drRow("MemPopName")
                    btnNoticeAdd.Enabled = drRow("AppUseTF")
                    btnAlbumAdd.Enabled = drRow("AppUseTF")
                    btnNorlaLioAppMsgSend.Enabled = drRow("AppUseTF")

                    If Not (drRow("UseCustomerTF") And drRow("ApplyCustomerTF")) Then
                        ' Disposing the page takes it out of TabControl1, so its list can no
                        ' longer be selected.
                        tabCustomerList.Dispose()
                    End If
                    If Not (drRow("UseAlbumTF") And drRow("MenuAlbumTF")) Then
                        tabAlbum.Dispose()
                    End If
                Next
            Else

                If blnConfirmTF Then
                    FUNC_MSGBOX.ShowMsg("지금 비타라이프 설정을 완료하여 주세요.", MsgBoxStyle.Information)
                    ' Raises the configuration button's Click handler right after the message box.
                    btnOnlineMemberAppConfig.PerformClick()
                Else
                    FUNC_MSGBOX.ShowMsg("회원 정보 실시간 연동을 위한 비타라이프 설정을 완료하여야 기능을 사용할 수 있습니다.", MsgBoxStyle.Information)
                    btnNoticeAdd.Enabled = False
                    btnAlbumAdd.Enabled = False
                    btnNorlaLioAppMsgSend.Enabled = False
                End If
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    '최근 데이터들 확인
    Private Sub update_newdata()
        Dim dt As DataTable

        ' Runs at most once every five minutes, and only while the hour is from 7 to 22. For
        ' example, after a check at 10:00, a call at 10:03 is skipped and one at 10:05 runs.
        ' Outside those hours the timestamp is not touched, so the first call after 07:00 checks
        ' again.
        If dtpLastCheckNewData <= Now.AddMinutes(-5) Then
            If Not (Now.Hour < 7 Or Now.Hour > 22) Then
                Try
                    Cursor = Cursors.WaitCursor

                    dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_APPINFO_SELECT_NEWDATA", _
                                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

                    If dt.Rows.Count > 0 Then
                        For Each drRow As DataRow In dt.Rows
                            ' Image 0 marks a tab that has new items, and -1 removes the mark.
                            If drRow("AppCustomer") = 0 Then
                                tabCustomerList.ImageIndex = -1
                            Else
                                tabCustomerList.ImageIndex = 0
                            End If

                            If drRow("AppMemberReq") = 0 Then
                                tabMemberReq.ImageIndex = -1
                            Else
                                tabMemberReq.ImageIndex = 0
                            End If
                        Next
                    End If

                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Text, ex)
                Finally
                    ' Stamped even when the query fails, so a failing query is not retried for
                    ' five minutes.
                    dtpLastCheckNewData = Now
                    Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub
#End Region

#Region "공지사항"
    Private Sub UpdateList_Notice()

        Try
            Cursor = Cursors.WaitCursor

            ' Only the year of the picker's start date is sent, together with the keyword text as
            ' typed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_NOTICE_SELECT", _
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlClient.SqlParameter("@RegYear", CDate(dtpNoticeDate.fnGetStartDate).Year), _
                                            New SqlClient.SqlParameter("@SearchKeyword", txtNoticeKeyword.Text))

            ' EndUpdate is in the Finally block, so the list view is unfrozen even when loading
            ' throws.
            lvNotice.BeginUpdate()
            lvNotice.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' A report is skipped while the floored rate equals the bar's current value,
                    ' which cuts repeat reports for large tables. The last row always reports, so
                    ' the bar can reach 100.
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim lvi As ListViewItem

                    lvi = lvNotice.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    ' Keeps the whole source DataRow on the item for later use.
                    lvi.Tag = New RiverControl.RcCode("", drRow)

                    ' Notices registered within the last two days get image 6.
                    If drRow("RegDate") > Now.AddDays(-2) Then
                        lvi.ImageIndex = 6
                    End If
                    ' The notice key replaces the empty text the item was created with, making it
                    ' the first column.
                    lvi.Text = drRow("NoticeKey").ToString
                    lvi.SubItems.Add(drRow("NoticeTitle").ToString)

                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ReadCount")))
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(drRow("RegDate"), "yyyy-MM-dd HH:mm"))
                    lvi = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvNotice.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class
