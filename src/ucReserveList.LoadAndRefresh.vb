' Loads and refreshes the reservation lists shown on this control's tabs. On load it relabels
' columns, fills the filter combos, builds the per-user day-view columns and enables buttons by
' permission, then requests a first refresh. update_list is the single entry point for refreshing:
' it starts BackgroundWorker1, whose DoWork marshals onto the UI thread and fills only the list of
' the selected tab. Refresh requests that arrive while a run is active are folded into one
' follow-up run that RunWorkerCompleted starts. Changing tabs clears the selected member and
' reservation keys, saves the tab name to settings and triggers a refresh.
Imports System.Windows.Forms.DataVisualization.Charting
Imports RiverControl
Imports Microsoft.VisualBasic

Partial Public Class ucReserveList
    Inherits uc00UserControl

    ''' <summary>
    ''' Set when update_list is called during a run; RunWorkerCompleted reads it to start exactly
    ''' one more run, so several requests during one run collapse into a single follow-up.
    ''' </summary>
    Private bolRefreshPending As Boolean = False

    Private Sub ucReserveList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Column captions are relabelled before the combos and permissions are set up, and
        ' FORM_LOAD_COMPLETE_TF is set only after all of it, because update_list does nothing
        ' until that flag is True.
        sbInitCustomName()
        sbInitCombo()
        sbInitComboUser()
        sbInitComboRoom()
        sbInitPermit()
        ' The calendar list width comes from a user setting, and the current height is kept.
        lvReserveMemberCalendar.Size = New Drawing.Size(My.Settings.CONFIG_RESERVE_CALENDAR_LIST_SIZE, lvReserveMemberCalendar.Size.Height)

        FORM_LOAD_COMPLETE_TF = True

        ' With 1000 or more members nothing is loaded here; the lists stay empty until
        ' fnCallRefresh, a checkbox change or a tab change calls update_list.
        If VARS_MEMBER_COUNT < 1000 Then
            update_list()
        End If

    End Sub

    ''' <summary>
    ''' Enables each tab's buttons from the VARS_MENUUSE permission flags; the body is skipped in
    ''' the designer, where those runtime values are not set.
    ''' </summary>
    Private Sub sbInitPermit()

        If Not Me.DesignMode Then
            Dim bolCmdT As Boolean
            bolCmdT = VARS_ADMIN_TF
            If My.Settings.DEFAULT_TAB_RESERVE.Length > 0 Then
                ' Finds the index of the tab whose Name equals the saved setting; FirstOrDefault
                ' on Integer yields 0 when none matches, so an unknown name selects the first tab.
                Dim intSeek As Integer = (From i As Integer In Enumerable.Range(0, TabControl1.TabPages.Count) Where TabControl1.TabPages(i).Name.Equals(My.Settings.DEFAULT_TAB_RESERVE)).FirstOrDefault
                ' Setting SelectedIndex can raise SelectedIndexChanged, which calls update_list;
                ' that call has no effect while FORM_LOAD_COMPLETE_TF is not yet True.
                TabControl1.SelectedIndex = intSeek
            End If
            ' A logged-in user without admin permission loses the user tab entirely; the Dispose
            ' removes it from TabControl1 rather than just hiding it.
            If VARS_LOGIN_LOGINUSER_KEY > 0 And Not VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Then tabUserList.Dispose()

            bolCmdT = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            ' Add-new buttons need both the member-add and the info-add permission, since they
            ' create a member together with the reservation.
            btnTodayReserveAddNew.Enabled = bolCmdT And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnUserReserveAddNew.Enabled = bolCmdT And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnWeekReserveAddNew.Enabled = bolCmdT And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnNewReserveAddRoom.Enabled = bolCmdT And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnCalendarReserveAddNew.Enabled = bolCmdT And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

            bolCmdT = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

            btnTodayReserveAdd.Enabled = bolCmdT
            btnTodayReserveModify.Enabled = bolCmdT
            btnTodayReserveStatus.Enabled = bolCmdT
            ' Payment and counsel buttons need the info-add permission plus both the feature
            ' switch and its menu permission; if any one is False, the button is disabled.
            btnTodayPaymentServiceAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnTodayPaymentAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnTodayCounselAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            btnOutReserveModify.Enabled = bolCmdT
            btnOutReserveStatus.Enabled = bolCmdT

            btnWeekReserveAdd.Enabled = bolCmdT
            btnWeekReserveModify.Enabled = bolCmdT
            btnWeekReserveStatus.Enabled = bolCmdT
            btnWeekPaymentServiceAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnWeekPaymentAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnWeekCounselAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            btnUserReserveAdd.Enabled = bolCmdT
            btnUserReserveModify.Enabled = bolCmdT
            btnUserReserveStatus.Enabled = bolCmdT
            btnUserPaymentServiceAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnUserPaymentAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnUserCounselAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            btnRoomReserveAdd.Enabled = bolCmdT
            btnRoomReserveModify.Enabled = bolCmdT
            btnRoomReserveStatus.Enabled = bolCmdT
            btnRoomPaymentServiceAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnRoomPaymentAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnRoomCounselAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            btnCalendarReserveAdd.Enabled = bolCmdT
            btnCalendarReserveModify.Enabled = bolCmdT
            btnCalendarReserveStatus.Enabled = bolCmdT
            btnCalendarPaymentServiceAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnCalendarPaymentAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnCalendarCounselAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            btnListReserveModify.Enabled = bolCmdT
            btnListReserveStatus.Enabled = bolCmdT
            btnListPaymentServiceAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnListPaymentAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            btnListCounselAdd.Enabled = bolCmdT And VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            ' Remove buttons follow only the info-remove permission, independent of the add
            ' permission.
            bolCmdT = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

            btnTodayReserveRemove.Enabled = bolCmdT
            btnOutReserveRemove.Enabled = bolCmdT
            btnWeekReserveRemove.Enabled = bolCmdT
            btnUserReserveRemove.Enabled = bolCmdT
            btnRoomReserveRemove.Enabled = bolCmdT
            btnCalendarReserveRemove.Enabled = bolCmdT
            btnListReserveRemove.Enabled = bolCmdT

            bolCmdT = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
            btnTodaySms.Enabled = bolCmdT
            btnOutReserveSms.Enabled = bolCmdT
            btnWeekSms.Enabled = bolCmdT
            btnUserSms.Enabled = bolCmdT
            btnRoomSms.Enabled = bolCmdT
            btnCalendarSms.Enabled = bolCmdT
            btnListSms.Enabled = bolCmdT

            bolCmdT = VARS_MENUUSE.VARS_EXCEL_TF
            btnTodayExcel.Enabled = bolCmdT
            btnOutReserveExcel.Enabled = bolCmdT
            btnListExcel.Enabled = bolCmdT

            bolCmdT = VARS_MENUUSE.VARS_PRINT_TF

            btnTodayPrint.Enabled = bolCmdT
            btnWeekPrint.Enabled = bolCmdT
            btnUserPrint.Enabled = bolCmdT
            btnRoomPrint.Enabled = bolCmdT
            btnOutReservePrint.Enabled = bolCmdT
            btnCalendarPrint.Enabled = bolCmdT
            btnListPrint.Enabled = bolCmdT

            bolCmdT = VARS_MENUUSE.VARS_PRINT_FORM_TF
            btnTodayPrintForm.Enabled = bolCmdT
            btnListPrintForm.Enabled = bolCmdT

            ' Call buttons depend on whether VARS_CID reports the caller-ID channel as open, not
            ' on a user permission.
            bolCmdT = VARS_CID.VAR_CID_OPEN
            btnTodayCall.Enabled = bolCmdT
            btnOutReserveCall.Enabled = bolCmdT
            btnCalendarCall.Enabled = bolCmdT
            btnListCall.Enabled = bolCmdT


            bolCmdT = VARS.VARS_KAKAO_SENDER_KEY.Length

            bolCmdT = VARS_LOGIN_TEST_MODE_TF
        End If
    End Sub
    ''' <summary>
    ''' The Today combos are filled first and serve as the source that fnSetComboCopy copies into
    ''' the matching combos on the other tabs, so they must be filled before the copies.
    ''' </summary>
    Private Sub sbInitCombo()
        '콤보박스 초기화
        fnSetAutoComboReserveType(cboReserveTypeToday, "예약 유형")
        RcCode.fnSetComboCopy(cboReserveTypeToday, cboReserveTypeWeek)
        RcCode.fnSetComboCopy(cboReserveTypeToday, cboReserveTypeCalendar)
        RcCode.fnSetComboCopy(cboReserveTypeToday, cboReserveTypeList)
        RcCode.fnSetComboCopy(cboReserveTypeToday, cboReserveTypeUser)
        RcCode.fnSetComboCopy(cboReserveTypeToday, cboReserveTypeRoom)

        fnSetAutoComboReserveStatus(cboReserveStatusToday, "예약 상태")
        RcCode.fnSetComboCopy(cboReserveStatusToday, cboReserveStatusList)

        fnSetAutoComboReserveRoom(cboReserveRoomNameToday, "호실 선택")
        RcCode.fnSetComboCopy(cboReserveRoomNameToday, cboReserveRoomNameList)
        RcCode.fnSetComboCopy(cboReserveRoomNameToday, cboReserveRoomNameWeek)
        RcCode.fnSetComboCopy(cboReserveRoomNameToday, cboReserveRoomNameUser)
        RcCode.fnSetComboCopy(cboReserveRoomNameToday, cboReserveRoomNameCalendar)

        fnSetAutoComboLoginUserName(cboReserveUserNameToday, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)
        RcCode.fnSetComboCopy(cboReserveUserNameToday, cboReserveUserNameWeek)
        RcCode.fnSetComboCopy(cboReserveUserNameToday, cboReserveUserNameCalendar)
        RcCode.fnSetComboCopy(cboReserveUserNameToday, cboReserveUserNameRoom)
        RcCode.fnSetComboCopy(cboReserveUserNameToday, cboReserveUserNameList)

        RcCode.fnSetComboCopy(cboReserveUserNameToday, cboOutReserveUserName)

        dayWeek.NumOfColumn = 7

        Try
            ' Any exception from setting Show24TF is swallowed, so the day view keeps its previous
            ' 24-hour setting.
            dayWeek.Show24TF = VARS_RESERVE.VARS_RESERVE_24HOUR_TF
        Catch ex As Exception

        End Try
        dayWeek.WorkStartHour = VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START
        ' One hour is added so the last business hour gets a visible slot; an end hour of 18 gives
        ' WorkEndHour 19.
        dayWeek.WorkEndHour = VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END + 1

        dtpReserveDateUser.fnSetDateThisMonth()
        dtpReserveDateRoom.fnSetDateThisMonth()
        dtpReserveDate2.fnSetDateThisMonth()

    End Sub

    ''' <summary>
    ''' 관리자 체크 이벤트
    ''' </summary>
    Private Sub chkReserveUserOnly_CheckedChanged() Handles chkReserveUserOnly.CheckedChanged
        sbInitComboUser()
        update_list()
    End Sub

    ''' <summary>
    ''' 미지정 체크 이벤트
    ''' </summary>
    Private Sub chkReserveUserSpecific_CheckedChanged() Handles chkReserveUserSpecific.CheckedChanged
        sbInitComboUser()
        update_list()
    End Sub

    ''' <summary>
    ''' Builds one dayUser column per qualifying user, plus a leading unassigned column when
    ''' chkReserveUserSpecific is checked, and counts before filling so that the array can be sized
    ''' first.
    ''' </summary>
    Private Sub sbInitComboUser()

        Dim intMax As Integer = 0

        If chkReserveUserSpecific.Checked Then intMax = 1

        For Each dtrCmb As DataRow In VARS_COMBO.dtUserName.Rows
            ' When chkReserveUserOnly is unchecked, every user counts; otherwise only users with
            ' admin, reserve-menu or out-reserve rights count. VB Or does not short-circuit, so
            ' all three columns are converted with CBool on every row.
            If Not chkReserveUserOnly.Checked Or CBool(dtrCmb.Item("AdminPermitTF")) Or CBool(dtrCmb.Item("MenuReserveTF")) Or CBool(dtrCmb.Item("OutReserveTF")) Then intMax += 1
        Next

        ' VB sizes the array by its upper bound, giving intMax + 1 slots, and the loops fill
        ' indices 0 to intMax - 1. For example, with the unassigned column checked and 3
        ' qualifying users, intMax is 4 and slots 0 to 3 are filled.
        Dim strNames(intMax) As String
        Dim intRow As Integer = 0
        If chkReserveUserSpecific.Checked Then
            strNames(0) = "미지정"
            intRow += 1
        End If

        For Each dtrCmb As DataRow In VARS_COMBO.dtUserName.Rows
            ' The same test as in the counting loop; if the two conditions ever differ, intRow no
            ' longer matches intMax.
            If Not chkReserveUserOnly.Checked Or CBool(dtrCmb.Item("AdminPermitTF")) Or CBool(dtrCmb.Item("MenuReserveTF")) Or CBool(dtrCmb.Item("OutReserveTF")) Then
                strNames(intRow) = dtrCmb.Item("UserName").ToString
                intRow += 1
            End If
        Next
        ' The column count is the number of filled names, so each column gets a header in the same
        ' order as strNames.
        dayUser.NumOfColumn = intMax
        dayUser.HeaderNames = strNames

        Try
            dayUser.Show24TF = VARS_RESERVE.VARS_RESERVE_24HOUR_TF
        Catch ex As Exception

        End Try
        dayUser.WorkStartHour = VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START
        dayUser.WorkEndHour = VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END + 1

        ' Forces a repaint, because header and hour changes made after the first paint would
        ' otherwise not show until the next redraw.
        dayUser.Invalidate()

    End Sub
    ''' <summary>
    ''' Relabels tab and column captions only when custom names are enabled; otherwise the designer
    ''' captions stay.
    ''' </summary>
    Private Sub sbInitCustomName()
        '커스텀 이름 사용시 변경 하기
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            tabUserList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 보기"
            chUserNameToday.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameOut.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameCalendar.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

            chMemberNoToday.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameToday.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameToday.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupToday.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Today.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoOut.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameOut.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameOut.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMobile1Out.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoCalendar.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameCalendar.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameCalendar.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMobile1Calendar.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1List.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1


        End If
    End Sub
    ''' <summary>
    ''' Public entry point for refreshing from outside the control; it is subject to the same load
    ''' flag and run queueing as update_list.
    ''' </summary>
    Public Sub fnCallRefresh()
        update_list()
    End Sub

    Public Sub fnCallMemberInfoPopup()
        ' intMemberKey is 0 after a tab change, so the popup opens only after a member has been
        ' selected on the current tab.
        If intMemberKey > 0 Then FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' 리스트 refresh
    ''' </summary>
    Private Sub update_list()
        ' Calls made before loading completes are dropped, not queued.
        If FORM_LOAD_COMPLETE_TF = True Then
            ' A call while a refresh is running requests cancellation and queues one more run,
            ' which starts when the current run completes.
            If (BackgroundWorker1.IsBusy) Then
                bolRefreshPending = True
                BackgroundWorker1.CancelAsync()
            Else
                ' The progress counters and label are reset before the panel is shown, so a new
                ' run does not start with the previous run's values.
                intWork = 0
                intWorkRate = 0
                txtRate.Text = "0"
                pnlProgress.Visible = True
                ' The panel is brought to the front so it covers the lists while they are being
                ' reloaded.
                pnlProgress.BringToFront()
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try
            ' update_newdata runs on every refresh before the tab-specific list is filled,
            ' whichever tab is selected.
            update_newdata()

            ' Only the selected tab's list is filled; the other tabs show older data until they
            ' are selected, which itself triggers a refresh.
            Select Case TabControl1.SelectedTab.Name
                Case tabOutReserve.Name
                    UpdateList_OutReserve()
                Case tabToday.Name
                    ' The Today tab fills its summary before its list.
                    UpdateList_TodaySum()
                    UpdateList_Today()
                Case tabWeek.Name
                    UpdateList_Week()
                Case tabUserList.Name
                    UpdateList_User()
                Case tabRoom.Name
                    UpdateList_Room()
                Case tabTable.Name
                    UpdateList_Calendar()
                Case tabReserveList.Name
                    UpdateList_List()
            End Select

        Catch ex As Exception
            ' The exception is reported and not rethrown, so the run still ends normally and
            ' RunWorkerCompleted hides the progress panel.
            fnErrorReport(Me.Text, ex)
        End Try
                                 End Sub))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The bar value is set first and the label is taken from the bar, so both always show the
        ' same percentage.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        pnlProgress.Visible = False

        If bolRefreshPending Then
            ' The flag is cleared before update_list is called again, so a request arriving during
            ' the follow-up run can set it anew.
            bolRefreshPending = False
            update_list()
        End If

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Both selection keys are cleared, so a member or reservation picked on the previous tab
        ' is not acted on from the new one.
        intMemberKey = 0
        intReserveKey = 0

        ' The saved tab name is what sbInitPermit uses to reopen this tab on the next load.
        My.Settings.DEFAULT_TAB_RESERVE = TabControl1.SelectedTab.Name

        ' As on load, switching tabs refreshes automatically only when there are fewer than 1000
        ' members.
        If VARS.VARS_MEMBER_COUNT < 1000 Then update_list()
    End Sub

End Class
