' Sets up the attendance screen when it opens and reloads the visible tab through a
' BackgroundWorker. On load, column captions take the custom names, the filter combos are filled
' and copied across tabs, and then the saved tab and the button states from permissions are
' applied. Only after that is FORM_LOAD_COMPLETE_TF set, and update_list starts nothing until it
' is set. DoWork passes the fill back to the UI thread and picks a fill method by the selected
' tab's Name. A reload asked for while the worker is busy sets blnReloadPending, and
' RunWorkerCompleted then replays that reload.
Imports System.ComponentModel
Partial Public Class ucAttendList
    Inherits RenriLia.uc00UserControl
    '---------------------------------------------------------------------------
    '   이벤트
    '---------------------------------------------------------------------------
    '---------------------------------------------------------------------------
    '   변수
    '---------------------------------------------------------------------------
    '---------------------------------------------------------------------------
    '   컨트롤
    '---------------------------------------------------------------------------
    Public WithEvents btnAttendRemoveAll As RiverControl.RiverButtonTop
    '---------------------------------------------------------------------------
    '   초기 실행, 종료
    '---------------------------------------------------------------------------
    Private Sub ucSms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order matters: sbInitPermit may select the saved tab, which raises
        ' SelectedIndexChanged and calls update_list, but that call is ignored because the load
        ' flag is still false.
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()

        ' Setting this any earlier would let the tab selection made during setup start a load of
        ' its own.
        FORM_LOAD_COMPLETE_TF = True

        ' The list loads automatically only under 1000 members. For example, 999 loads on open,
        ' while 1000 starts no load here.
        If VARS.VARS_MEMBER_COUNT < 1000 Then update_list()


    End Sub
    Private Sub sbInitPermit()
        ' In the designer nothing below runs, so the designer keeps its own tab and enabled
        ' states.
        If Me.DesignMode = True Then Exit Sub

        ' The stored value is a tab page Name written by SelectedIndexChanged. Renaming a tab page
        ' stops an old saved value from matching; such a value, or an empty one, keeps the designer's tab.
        If My.Settings.DEFAULT_TAB_ATTEND.Length > 0 AndAlso Me.TabControl1.TabPages.ContainsKey(My.Settings.DEFAULT_TAB_ATTEND) Then
            Me.TabControl1.SelectTab(My.Settings.DEFAULT_TAB_ATTEND)
        End If

        ' One add permission covers both check-in buttons, and removal has a separate permission.
        Me.btnAttendCheck.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Me.btnMemberAttendAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Me.btnAttendRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

        ' Each SMS button needs both the message-use flag and the SMS flag to be True.
        Me.btnAttendListSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        Me.btnAttendDaySms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        Me.btnAttendBoardSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        Me.btnCouponSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        Me.btnTimeSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF

        Me.btnAttendListExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        Me.btnAttendDayExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        Me.btnAttendBoardExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        Me.btnCouponExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        Me.btnTimeExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF

        ' Print is set only on the list, day and board tabs. The coupon and time tabs have no
        ' print button here.
        Me.btnAttendListPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        Me.btnAttendDayPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        Me.btnAttendBoardPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF

        ' The call buttons follow the CID state as read once at load. Later changes are not
        ' applied here.
        Me.btnAttendDayCall.Enabled = VARS_CID.VAR_CID_OPEN
        Me.btnAttendListCall.Enabled = VARS_CID.VAR_CID_OPEN
        Me.btnAttendBoardCall.Enabled = VARS_CID.VAR_CID_OPEN
        Me.btnCouponCall.Enabled = VARS_CID.VAR_CID_OPEN
        Me.btnTimeCall.Enabled = VARS_CID.VAR_CID_OPEN

    End Sub
    Private Sub sbInitCombo()
        ' Each source combo on the day tab is filled first, then copied to the other tabs, so each
        ' copy must come after its fill.
        FUNC_COMBO.fnSetAutoComboMemberStatus(Me.cboMemberStatusDay, False, True)
        RiverControl.RcCode.fnSetComboCopy(Me.cboMemberStatusDay, Me.cboMemberStatusBoard)

        FUNC_COMBO.fnSetAutoComboGroup(Me.cboMemberGroupDay, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
        ' Group and tag also go to the list tab's combos, while status is copied only to the board
        ' tab.
        RiverControl.RcCode.fnSetComboCopy(Me.cboMemberGroupDay, Me.cboMemberGroup)
        RiverControl.RcCode.fnSetComboCopy(Me.cboMemberGroupDay, Me.cboMemberGroupBoard)

        FUNC_COMBO.fnSetAutoComboTag(Me.cboMemberTagDay, "태그 선택")
        RiverControl.RcCode.fnSetComboCopy(Me.cboMemberTagDay, Me.cboMemberTag)
        RiverControl.RcCode.fnSetComboCopy(Me.cboMemberTagDay, Me.cboMemberTagBoard)

        ' User names are filled into cboUserName1 and copied from it, unlike the other sets, which
        ' are filled on the day tab.
        FUNC_COMBO.fnSetAutoComboLoginUserName(Me.cboUserName1, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)
        RiverControl.RcCode.fnSetComboCopy(Me.cboUserName1, Me.cboUserNameDay)
        RiverControl.RcCode.fnSetComboCopy(Me.cboUserName1, Me.cboUserNameBoard)

        Me.dtpCouponDate.fnSetDateThisMonth()
        Me.dtpTimeDate.fnSetDateThisMonth()
    End Sub
    Private Sub sbInitCustomName()
        ' When custom names are not set, every caption keeps its designer text, including the in
        ' and out captions.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            Me.chUserNameDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            Me.chUserNameList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

            Me.chAgeRangeDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangeList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangeBoard.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangeCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangeTime.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE


            ' Only the day tab gets the in, out, birth, etc and point captions.
            Me.chMemberNoDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1Day.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            Me.chAttendIn.Text = VARS_ATTEND.VARS_ATTEND_IN_NAME
            Me.chAttendOut.Text = VARS_ATTEND.VARS_ATTEND_OUT_NAME
            Me.chBirthDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH
            Me.chEtc1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            Me.chEtc2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2
            Me.chMemberPointDay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT

            Me.chMemberNoList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1List.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            Me.chMemberNoBoard.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameBoard.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameBoard.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameBoard.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupBoard.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1Board.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            Me.chMemberNoCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1Coupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            Me.chMemberNoTime.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameTime.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameTime.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameTime.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupTime.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1Time.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1


        End If
    End Sub

    ''' <summary>
    ''' This is the entry point for other screens. It goes through update_list, so the member-count
    ''' limit does not apply, but the load flag and busy rules do.
    ''' </summary>
    Public Sub fnCallRefresh()
        update_list()
    End Sub
    Public Sub fnCallMemberInfoPopup()
        '   호출 : 다른 화면
        If intMemberKey > 0 Then
            ' A key of 0 or less opens no popup. A tab change resets the key to 0.
            FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub
    '---------------------------------------------------------------------------
    '   자료 업데이트
    '---------------------------------------------------------------------------
    Private Sub update_list()
        ' Calls made before setup ends are dropped, not queued.
        If FORM_LOAD_COMPLETE_TF = True Then
            ' A call while busy asks the worker to cancel. Another load then starts when that run
            ' completes.
            If BackgroundWorker1.IsBusy() Then
                blnReloadPending = True
                BackgroundWorker1.CancelAsync()
            Else
                ' The counters and the rate text are reset for each new run, and the progress
                ' panel is shown above the lists.
                intWork = 0
                intWorkRate = 0
                txtRate.Text = "0"
                pnlProgress.Visible = True
                pnlProgress.BringToFront()

                BackgroundWorker1.RunWorkerAsync()    '   BackgroundWorker1 - 백그라운드 작업 실행
            End If
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try
            ' The whole fill runs inside this Invoke, and nothing here reads CancellationPending.
            ' A cancel asked for meanwhile does not stop the fill, and the pending reload follows
            ' it.
            If Me.TabControl1.SelectedTab.Name = Me.tabDailyAttend.Name Then
                UpdateList_AttendDay()
            ElseIf Me.TabControl1.SelectedTab.Name = Me.tabAttendList.Name Then
                UpdateList_AttendList()
            ElseIf Me.TabControl1.SelectedTab.Name = Me.tabAttendBoard.Name Then
                ' The board tab needs its init step before it is filled. A tab not listed here
                ' loads nothing.
                UpdateList_AttendInit()
                UpdateList_AttendBoard()
            ElseIf Me.TabControl1.SelectedTab.Name = Me.tabAttendCoupon.Name Then
                UpdateList_Coupon()
            ElseIf Me.TabControl1.SelectedTab.Name = Me.tabAttendTime.Name Then
                UpdateList_Time()
            ElseIf Me.TabControl1.SelectedTab.Name = Me.tabNonMemberAttend.Name Then
                UpdateList_NonMember()
            End If

        Catch ex As Exception
            ' The exception is reported and swallowed here, so RunWorkerCompleted sees a normal
            ' finish.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
                                 End Sub))
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        '   백그라운드 작업 진행 표시
        ProgressBar1.Value = e.ProgressPercentage
        ' The text mirrors the bar after the assignment. A percentage outside the bar's Minimum to
        ' Maximum range would throw before this line.
        Me.txtRate.Text = ProgressBar1.Value.ToString()
    End Sub
    ''' <summary>
    ''' Raised after a normal finish, a cancellation, or a caught error. In every case it hides the
    ''' progress panel, and it starts the load asked for while this one ran.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        '   백그라운드 작업 종료시점
        pnlProgress.Visible = False
        ' IsBusy is already False when this event runs, so update_list starts a new run instead of
        ' cancelling. The flag is cleared first so that run begins with no reload pending.
        If blnReloadPending = True Then
            blnReloadPending = False
            update_list()
        End If

    End Sub
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The selected member keys belonged to the rows of the old tab, so they are cleared.
        Me.intMemberKey = 0
        Me.intMemberDataKey = 0

        ' The same Name is read back by sbInitPermit when the control next loads.
        My.Settings.DEFAULT_TAB_ATTEND = Me.TabControl1.SelectedTab.Name

        ' Uses the same 1000-member limit as the initial load. Larger lists are not reloaded when
        ' the tab changes.
        If VARS.VARS_MEMBER_COUNT < 1000 Then update_list()
    End Sub


End Class
