' Handles the button, date-picker, keyword and double-click events for this user control's tabs:
' work logs, attendance, holidays, pay, board articles, chime time tables and private memos. Most
' actions follow one path: check that a selection key field is nonzero and the selected row allows
' the action, ask for confirmation, then either run a stored procedure on DBCONN.SV_MAIN or open a
' modal form. After a change they record the action with FUNC_WORKLOG.fnAddWorking and call
' update_list to reload. The selection keys are read here and never assigned in these handlers.
' Exceptions inside Try blocks go to fnErrorReport with the control's Text.
Imports System.Windows.Forms.ListView
Imports RiverControl.RcCode
Imports RiverControl.RcExcel

Partial Public Class ucCommunityList
    Inherits uc00UserControl

    ''' <summary>
    ''' Deletes the selected work log after up to three checks: a key must be chosen, an approved
    ''' log may only be removed by login key 0 or a user with VARS_ADMIN_PERMIT_TF, and the user
    ''' must answer Yes to a final question.
    ''' </summary>
    Private Sub btnBizLogRemove_Click(sender As Object, e As EventArgs) Handles btnBizLogRemove.Click
        If intBizLogKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 업무일지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        ' The row's Tag carries the record, and ConfirmTF marks an approved log. An unapproved log
        ' skips straight to the final question.
        If CBool(fnCtype(lvBizLog.SelectedItems(0).Tag).fnCodeRow("ConfirmTF")) Then
            ' Login key 0 is treated like an administrator here: both get an extra Yes/No warning
            ' instead of a refusal.
            If VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_ADMIN_PERMIT_TF = True Then
                If FUNC_MSGBOX.ShowMsg("승인된 업무일지 입니다. 그래도 삭제하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbNo Then Exit Sub
            Else
                FUNC_MSGBOX.ShowMsg("승인된 업무일지는 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 업무일지를 삭제하시겠습니까?" & ControlChars.CrLf &
                               "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        Try
            ' The scalar return value is discarded, so the log entry and the refresh happen
            ' whenever the procedure does not throw. The login key goes in as @LogKey alongside
            ' the user key.
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BIZLOG_DELETE",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@BizLogKey", intBizLogKey),
                                            New SqlClient.SqlParameter("@LogKey", VARS_LOGIN_LOGINUSER_KEY))

            ' Logged as a delete with a fixed description; the same trailing 0 appears in every
            ' log call in this file.
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "업무일지 삭제", 0)

            Call update_list()
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Approves the selected work log by setting ConfirmTF to 1. The row must already be marked
    ''' read and not yet approved. The question warns that approval blocks later changes, which
    ''' btnBizLogRemove enforces for non-admin users.
    ''' </summary>
    Private Sub btnBizLogConfirm_Click(sender As Object, e As EventArgs) Handles btnBizLogConfirm.Click
        If lvBizLog.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("승인할 업무일지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        ' The order of checks decides only which message is shown: an unread log reports the read
        ' requirement even if it is also approved.
        If Not CBool(fnCtype(lvBizLog.SelectedItems(0).Tag).fnCodeRow("ReadTF")) Then FUNC_MSGBOX.ShowMsg("아직 읽지 않은 업무일지입니다. 먼저 읽음으로 변경해주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If CBool(fnCtype(lvBizLog.SelectedItems(0).Tag).fnCodeRow("ConfirmTF")) Then FUNC_MSGBOX.ShowMsg("이미 승인된 업무일지입니다.", MsgBoxStyle.Exclamation) : Exit Sub

        If FUNC_MSGBOX.ShowMsg("승인된 업무일지는 수정/삭제가 불가합니다. 선택한 업무일지를 승인하시겠습니까?" & ControlChars.CrLf &
                               "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        Try
            ' The wait cursor is restored in Finally, so it resets even when the procedure throws.
            Cursor = Cursors.WaitCursor
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BIZLOG_UPDATE_STATUS",
                                                                  New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                  New SqlClient.SqlParameter("@BizLogKey", intBizLogKey),
                                                                  New SqlClient.SqlParameter("@ConfirmTF", 1))
            ' A result of 0 or less counts as no change: nothing is logged, the list is not
            ' reloaded and no message appears. A success is logged under WORK_INSERT.
            If intResult > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "업무일지 상태 변경", 0)
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Exports the rows lvBizLog currently shows, using the code page from settings, then records
    ''' the export as a run action.
    ''' </summary>
    Private Sub btnBizLogExcel_Click(sender As Object, e As EventArgs) Handles btnBizLogExcel.Click
        Call fnExcelOutput(lvBizLog, "업무일지", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "업무일지 엑셀 변환", 0)
    End Sub

    ''' <summary>
    ''' The refresh buttons and date pickers on every tab share update_list; these handlers differ
    ''' only in which control triggers the reload.
    ''' </summary>
    Private Sub btnStaffAttendRefresh_Click(sender As Object, e As EventArgs) Handles btnStaffAttendRefresh.Click
        Call update_list()
    End Sub

    ''' <summary>
    ''' The list reloads on every date change, so stepping through dates costs one reload per step.
    ''' </summary>
    Private Sub dtpAttendDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAttendDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnStaffAttendExcel_Click(sender As Object, e As EventArgs) Handles btnStaffAttendExcel.Click
        Call fnExcelOutput(lvStaffAttend, "근태", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "내 근태 엑셀 변환", 0)
    End Sub

    Private Sub btnStaffHolidayRefresh_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayRefresh.Click
        Call update_list()
    End Sub

    Private Sub dtpHolidayDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpHolidayDate.DateValueChanged
        Call update_list()
    End Sub

    ''' <summary>
    ''' Passing 0 as the second argument opens the request form for a new holiday, whereas
    ''' sbHolidayModify passes intHolidayKey. The list reloads only if the form returns OK.
    ''' </summary>
    Private Sub btnHolidayReq_Click(sender As Object, e As EventArgs) Handles btnHolidayReq.Click
        Try
            Dim fHolidayReq As frmStaffHolidayRequest = New frmStaffHolidayRequest(VARS_LOGIN_LOGINUSER_KEY, 0)
            If fHolidayReq.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnHolidayModify_Click(sender As Object, e As EventArgs) Handles btnHolidayModify.Click
        sbHolidayModify()
    End Sub
    Private Sub lvStaffHoliday_DoubleClick(sender As Object, e As EventArgs) Handles lvStaffHoliday.DoubleClick
        sbHolidayModify()
    End Sub
    ''' <summary>
    ''' Shared by the Modify button and double-click on the holiday list. Only rows whose
    ''' HolidayStatus column reads exactly "신청" can be edited; any other status is refused,
    ''' including the "취소" set by btnHolidayCancel.
    ''' </summary>
    Private Sub sbHolidayModify()
        If intHolidayKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 휴가 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If lvStaffHoliday.fnSelectKey("HolidayStatus").ToString <> "신청" Then FUNC_MSGBOX.ShowMsg("신청 상태에서만 수정을 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim fHolidayReq As frmStaffHolidayRequest = New frmStaffHolidayRequest(VARS_LOGIN_LOGINUSER_KEY, intHolidayKey)
            If fHolidayReq.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels a pending request by setting its status to "취소" rather than deleting the row, so
    ''' after the reload it no longer passes the "신청" check in sbHolidayModify or here.
    ''' </summary>
    Private Sub btnHolidayCancel_Click(sender As Object, e As EventArgs) Handles btnHolidayCancel.Click
        If intHolidayKey = 0 Then FUNC_MSGBOX.ShowMsg("취소할 휴가 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        If lvStaffHoliday.fnSelectKey("HolidayStatus").ToString <> "신청" Then FUNC_MSGBOX.ShowMsg("신청 상태에서만 취소를 할 수 있습니다.", MsgBoxStyle.Exclamation) : Exit Sub
        If FUNC_MSGBOX.ShowMsg("선택한 휴가 신청을 취소하시겠습니까?" & ControlChars.CrLf &
                               "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        Try
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_UPDATE_STATUS",
                                                                  New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                  New SqlClient.SqlParameter("@HolidayKey", intHolidayKey),
                                                                  New SqlClient.SqlParameter("@HolidayStatus", "취소"))

            ' Unlike the board delete, any result of 0 or less shows the generic error message.
            If intResult > 0 Then
                ' Logged under WORK_DELETE even though the row only changes status.
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "휴가 신청 취소", 0)
                Call update_list()
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnStaffHolidayExccel_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayExccel.Click
        Call fnExcelOutput(lvStaffHoliday, "휴가", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "내 휴가 엑셀 변환", 0)
    End Sub

    Private Sub btnStaffPayRefresh_Click(sender As Object, e As EventArgs) Handles btnStaffPayRefresh.Click
        Call update_list()
    End Sub

    Private Sub dtpStaffPay_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStaffPay.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnStaffPayDetail_Click(sender As Object, e As EventArgs) Handles btnStaffPayDetail.Click
        sbStaffPayDetail()
    End Sub

    Private Sub lvStaffPay_DoubleClick(sender As Object, e As EventArgs) Handles lvStaffPay.DoubleClick
        sbStaffPayDetail()
    End Sub

    ''' <summary>
    ''' Opens the pay detail form for the PayKey of the selected row. The dialog result is ignored
    ''' and the list is not reloaded afterwards.
    ''' </summary>
    Private Sub sbStaffPayDetail()
        Try
            Dim frm As frmStaffPayDetail = New frmStaffPayDetail(VARS_LOGIN_LOGINUSER_KEY, CInt(lvStaffPay.fnSelectKey("PayKey")))
            frm.ShowDialog()
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnStaffPayExcel_Click(sender As Object, e As EventArgs) Handles btnStaffPayExcel.Click
        Call fnExcelOutput(lvStaffPay, "급여", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "내 급여 엑셀 변환", 0)
    End Sub

    ''' <summary>
    ''' The board list reloads on a date change, Enter in the keyword box, Search, the my-articles
    ''' check box and Refresh, all through update_list.
    ''' </summary>
    Private Sub dtpBoardDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpBoardDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub txtBoardKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtBoardKeyword.KeyEnter
        Call update_list()
    End Sub

    Private Sub btnBoardSearch_Click(sender As Object, e As EventArgs) Handles btnBoardSearch.Click
        Call update_list()
    End Sub

    ''' <summary>
    ''' Declared without parameters, which Handles allows; the reload does not depend on the sender.
    ''' </summary>
    Private Sub chkMyArticleTF_CheckedChanged() Handles chkMyArticleTF.CheckedChanged
        Call update_list()
    End Sub

    Private Sub btnBoardRefresh_Click(sender As Object, e As EventArgs) Handles btnBoardRefresh.Click
        Call update_list()
    End Sub

    ''' <summary>
    ''' Nothing as the article key opens the form for a new article in the current category,
    ''' intCategoryKey.
    ''' </summary>
    Private Sub btnBoardAdd_Click(sender As Object, e As EventArgs) Handles btnBoardAdd.Click
        Try
            Dim fBoard As frmBoardArticleAdd = New frmBoardArticleAdd(intCategoryKey, Nothing)
            If fBoard.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnBoardModify_Click(sender As Object, e As EventArgs) Handles btnBoardModify.Click
        sbBoardModify()
    End Sub

    ''' <summary>
    ''' Only the author may edit: the LoginKey in the row's Tag must equal the current login key.
    ''' Unlike deletion, login key 0 gets no exception here unless it is also the author's key.
    ''' </summary>
    Private Sub sbBoardModify()
        If intBoardArticleKey = 0 Then ShowMsg("수정할 게시물을 먼저 선택하여 주세요.", vbExclamation) : Exit Sub

        Try
            If fnCtype(lvBoard.SelectedItems(0).Tag).fnCode("LoginKey") <> VARS_LOGIN_LOGINUSER_KEY Then
                ShowMsg("자신이 작성한 글만 수정할 수 있습니다.", vbExclamation)
            Else
                Dim fmBoardModify As frmBoardArticleAdd = New frmBoardArticleAdd(intCategoryKey, intBoardArticleKey)
                If fmBoardModify.ShowDialog = DialogResult.OK Then
                    Call update_list()
                End If
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The final confirmation comes before the permission check, so a non-author can answer Yes and
    ''' only then be refused.
    ''' </summary>
    Private Sub btnBoardRemove_Click(sender As Object, e As EventArgs) Handles btnBoardRemove.Click
        If intBoardArticleKey = 0 Then ShowMsg("삭제할 게시물을 먼저 선택하여 주세요.", vbExclamation) : Exit Sub
        If ShowMsg("선택한 게시물을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", vbYesNo + vbExclamation) = vbNo Then Exit Sub

        Try
            Dim intLoginKey As Integer = fnCtype(lvBoard.SelectedItems(0).Tag).fnCode("LoginKey")
            ' Deletion is allowed when the current login key is 0 or matches the author. For
            ' example, current key 5 with author 5 passes, current 5 with author 7 is refused, and
            ' current 0 passes for any author.
            If VARS_LOGIN_LOGINUSER_KEY <> 0 And VARS_LOGIN_LOGINUSER_KEY <> intLoginKey Then
                ShowMsg("작성자 또는 관리자만 삭제할 수 있습니다.", vbExclamation)
            Else
                Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_ARTICLE_DELETE",
                                                                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                    New SqlClient.SqlParameter("@ArticleKey", intBoardArticleKey),
                                                                    New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY))

                ' There are three outcomes. A positive result means the article was deleted, and
                ' the action is logged, confirmed and reloaded; -1 shows MSG_ProcessError; any
                ' other value, such as 0, shows nothing and leaves the list as it was.
                If intResult > 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "글 삭제", 0)
                    Call ShowMsg("게시물이 삭제되었습니다.", vbInformation)
                    Call update_list()
                ElseIf intResult = -1 Then
                    Call ShowMsg(MSG_ProcessError, vbExclamation)
                End If
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnBoardDetail_Click(sender As Object, e As EventArgs) Handles btnBoardDetail.Click
        sbBoardDetail()
    End Sub

    Private Sub lvBoard_DoubleClick(sender As Object, e As EventArgs) Handles lvBoard.DoubleClick
        sbBoardDetail()
    End Sub

    ''' <summary>
    ''' Shared by the Detail button and double-click; the form only displays the article, so nothing
    ''' is reloaded afterwards.
    ''' </summary>
    Private Sub sbBoardDetail()
        If intBoardArticleKey = 0 Then ShowMsg("확인할 게시물을 먼저 선택하여 주세요.", vbExclamation) : Exit Sub

        Try
            Dim fBoard As frmBoardArticleDetail = New frmBoardArticleDetail(intCategoryKey, intBoardArticleKey)
            fBoard.ShowDialog()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBoardCategory_Click(sender As Object, e As EventArgs) Handles btnBoardCategory.Click
        Try
            Dim fBoardCategory As frmBoardCategoryList = New frmBoardCategoryList()
            fBoardCategory.ShowDialog()
            ' The dialog result is ignored and the categories are reloaded every time, so changes
            ' made in the category form always appear.
            Call UpdateList_BoardCategory()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeTableRefresh_Click(sender As Object, e As EventArgs) Handles btnTimeTableRefresh.Click
        Call update_list()
    End Sub

    ''' <summary>
    ''' Every time-table action needs a time division key; 0 in intTimeDivKey means none is set up.
    ''' The multi-add form receives only that division key.
    ''' </summary>
    Private Sub btnTimeTableAddMulti_Click(sender As Object, e As EventArgs) Handles btnTimeTableAddMulti.Click
        If intTimeDivKey = 0 Then ShowMsg("시간 구성을 먼저 설정하여 주세요.", vbExclamation) : Exit Sub

        Try
            Dim fAdd As frmTimeTableAddMulti = New frmTimeTableAddMulti(intTimeDivKey)
            If fAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnTimeTableAdd_Click(sender As Object, e As EventArgs) Handles btnTimeTableAdd.Click
        If intTimeDivKey = 0 Then ShowMsg("시간 구성을 먼저 설정하여 주세요.", vbExclamation) : Exit Sub

        Try
            ' Nothing as the second argument opens the form for a new entry; sbTimeTableModify
            ' passes intTimeTableKey to edit one instead.
            Dim fAdd As frmTimeTableAdd = New frmTimeTableAdd(intTimeDivKey, Nothing)
            If fAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeTableModify_Click(sender As Object, e As EventArgs) Handles btnTimeTableModify.Click
        sbTimeTableModify()
    End Sub

    ''' <summary>
    ''' One handler serves all seven weekday list views, so a double-click on any day edits the
    ''' entry held in intTimeTableKey.
    ''' </summary>
    Private Sub lvSun_DoubleClick(sender As Object, e As EventArgs) Handles lvMon.DoubleClick, lvTue.DoubleClick, lvWed.DoubleClick, lvThu.DoubleClick, lvFri.DoubleClick, lvSat.DoubleClick, lvSun.DoubleClick
        sbTimeTableModify()
    End Sub

    ''' <summary>
    ''' Needs both a division and a selected entry. The division is checked first, so a missing
    ''' setup is reported before a missing selection.
    ''' </summary>
    Private Sub sbTimeTableModify()
        If intTimeDivKey = 0 Then ShowMsg("시간 구성을 먼저 설정하여 주세요.", vbExclamation) : Exit Sub
        If intTimeTableKey = 0 Then ShowMsg("시간 일정을 먼저 선택하여 주세요.", vbExclamation) : Exit Sub

        Try
            Dim fAdd As frmTimeTableAdd = New frmTimeTableAdd(intTimeDivKey, intTimeTableKey)
            If fAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeTableRemove_Click(sender As Object, e As EventArgs) Handles btnTimeTableRemove.Click
        If intTimeDivKey = 0 Then ShowMsg("시간 구성을 먼저 설정하여 주세요.", vbExclamation) : Exit Sub
        If intTimeTableKey = 0 Then ShowMsg("시간 일정을 먼저 선택하여 주세요.", vbExclamation) : Exit Sub

        If ShowMsg("선택한 일정을 삭제하시겠습니까?" & vbCrLf &
                   "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = vbNo Then Exit Sub

        Try
            ' The result is ignored; the log entry and the reload follow any call that does not
            ' throw.
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_DELETE",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@TimeTableKey", intTimeTableKey))

            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "알림 시간 삭제", 0)
            Call update_list()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every entry in the current division through CS_TIME_TIMETABLE_DELETE_INIT, keyed
    ''' only on intTimeDivKey, so no row selection is needed.
    ''' </summary>
    Private Sub btnTimeTableInit_Click(sender As Object, e As EventArgs) Handles btnTimeTableInit.Click
        If intTimeDivKey = 0 Then ShowMsg("시간 구성을 먼저 설정하여 주세요.", vbExclamation) : Exit Sub
        If ShowMsg("선택한 구성을 모두 삭제합니다. 계속하시겠습니까?" & vbCrLf &
                   "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = vbNo Then Exit Sub

        Try
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_DELETE_INIT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@TimeDivKey", intTimeDivKey))

            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "알림 초기화", 0)
            Call update_list()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The list reloads whatever the dialog returns, so division changes made there show up
    ''' immediately.
    ''' </summary>
    Private Sub btnTimeDivList_Click(sender As Object, e As EventArgs) Handles btnTimeDivList.Click
        Try
            Dim fTimeDivList As frmTimeDivList = New frmTimeDivList
            fTimeDivList.ShowDialog()
            Call update_list()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Bell types are edited in their own dialog, and nothing here reloads afterwards.
    ''' </summary>
    Private Sub btnBellTypeList_Click(sender As Object, e As EventArgs) Handles btnBellTypeList.Click
        Try
            Dim fBellTypeList As frmBellTypeList = New frmBellTypeList
            fBellTypeList.ShowDialog()
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only an OK result logs the start and updates the buttons. sbTimeTableStartStop reads
    ''' VARS_TIME_START_TF, so the buttons follow whatever value the flag holds after the dialog.
    ''' </summary>
    Private Sub btnTimeTableStart_Click(sender As Object, e As EventArgs) Handles btnTimeTableStart.Click
        Try
            Dim frmTime As frmTimeTableStart = New frmTimeTableStart
            If frmTime.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "차임벨 알림 시작", 0)
                Call sbTimeTableStartStop()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeTableStop_Click(sender As Object, e As EventArgs) Handles btnTimeTableStop.Click
        ' Clearing the auto-start setting and saving it makes the stop last across restarts, not
        ' just this session. The run flag is cleared before the buttons are updated.
        My.Settings.CONFIG_TIME_AUTO_START_TF = False
        My.Settings.Save()
        VARS_TIME_START_TF = False
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "차임벨 알림 정지", 0)
        Call sbTimeTableStartStop()
    End Sub

    ''' <summary>
    ''' Keeps exactly one of Start and Stop enabled, chosen by VARS_TIME_START_TF.
    ''' </summary>
    Private Sub sbTimeTableStartStop()
        If VARS_TIME_START_TF = True Then
            btnTimeTableStart.Enabled = False
            btnTimeTableStop.Enabled = True
        Else
            btnTimeTableStart.Enabled = True
            btnTimeTableStop.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Memo Refresh, Search and Enter in the keyword box all reload through update_list.
    ''' </summary>
    Private Sub btnMemoRefresh_Click(sender As Object, e As EventArgs) Handles btnMemoRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnMemoSearch_Click(sender As Object, e As EventArgs) Handles btnMemoSearch.Click
        Call update_list()
    End Sub

    Private Sub txtMemoKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtMemoKeyword.KeyEnter
        Call update_list()
    End Sub

    ''' <summary>
    ''' The parameterless form opens for a new memo; the edit path passes intMemoKey instead.
    ''' </summary>
    Private Sub btnMemoAdd_Click(sender As Object, e As EventArgs) Handles btnMemoAdd.Click
        Try
            Dim fAdd As frmPrivateMemoAdd = New frmPrivateMemoAdd()
            If fAdd.ShowDialog = DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemoModify_Click(sender As Object, e As EventArgs) Handles btnMemoModify.Click
        sbMemberCounselModify()
    End Sub
    Private Sub lvMemo_DoubleClick(sender As Object, e As EventArgs) Handles lvMemo.DoubleClick
        sbMemberCounselModify()
    End Sub

    ''' <summary>
    ''' Shared by the Modify button and double-click on lvMemo. It needs both a nonzero key and an
    ''' actual selection, and only memos whose LoginKey equals the current login key can be opened
    ''' for editing.
    ''' </summary>
    Private Sub sbMemberCounselModify()
        If intMemoKey = 0 Or lvMemo.SelectedItems.Count = 0 Then ShowMsg("수정할 메모를 먼저 선택하여 주세요.", vbExclamation) : Exit Sub
        If VARS_LOGIN_LOGINUSER_KEY <> lvMemo.fnSelectKey("LoginKey") Then ShowMsg("본인이 작성한 메모만 수정할 수 있습니다.", vbExclamation) : Exit Sub

        Try
            Dim fAdd As frmPrivateMemoAdd = New frmPrivateMemoAdd(intMemoKey)
            If fAdd.ShowDialog = DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
