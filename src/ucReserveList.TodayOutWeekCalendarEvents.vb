' Handles the reservation screen's tabs: today's list, requested reservations, the user/room/week
' day schedules, the month calendar and the full list. Selection events on lists, schedule
' controls and the calendar store the chosen member, reservation and reservation group keys in
' shared fields. The buttons then act on those fields through a small set of shared routines for
' add, modify, status change, remove, reservation text and reservation page. Those routines call
' UPDATE_LIST only when the dialog or FUNC_RESERVE call reports success, so every tab reloads from
' the same state. Schedule and calendar drags and empty-slot clicks reuse the same routines,
' passing a seed or move date, user name and room name.
Imports RiverControl

Partial Public Class ucReserveList
    Inherits RenriLia.uc00UserControl


#Region "오늘예약현황 - 예약추가/변경/삭제/상태변경/메시지전송/내역인쇄"


    ''' <summary>
    ''' Starts an existing-member reservation with no seed date, user or room, so the reservation
    ''' dialog gets only the chosen member.
    ''' </summary>
    Private Sub btnMemberReserveAdd_Click(sender As Object, e As EventArgs) Handles btnTodayReserveAdd.Click
        sbMemberReserveAdd("", "", "")
    End Sub
    ''' <summary>
    ''' Existing-member add: frmMemberSearch picks the member, and that key goes to
    ''' fnMemberReserveAdd with reservation key 0 to create a new reservation. The seed date and the
    ''' user or room name come from a schedule slot, or are empty from plain buttons. Cancelling the
    ''' search, or a False result, leaves the lists untouched.
    ''' </summary>
    Private Sub sbMemberReserveAdd(strSeedDate As String, strUserName As String, strRoomName As String)
        Try
            Dim objFrm As New frmMemberSearch("")
            If objFrm.ShowDialog = DialogResult.OK Then
                If FUNC_RESERVE.fnMemberReserveAdd(ParentForm, objFrm.fnGetMemberKey, 0, strSeedDate, "", strUserName, strRoomName) Then
                    UPDATE_LIST()
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnNewMemberReserveAdd_Click(sender As Object, e As EventArgs) Handles btnTodayReserveAddNew.Click
        sbNewMemberReserveAdd("", "", "")
    End Sub
    ''' <summary>
    ''' New-member add passes member key 0 and reservation key 0 to the same fnMemberReserveAdd
    ''' call, with no search dialog first; the list reloads only when it returns True.
    ''' </summary>
    Private Sub sbNewMemberReserveAdd(strSeedDate As String, strUserName As String, strRoomName As String)
        If FUNC_RESERVE.fnMemberReserveAdd(ParentForm, 0, 0, strSeedDate, "", strUserName, strRoomName) = True Then
            UPDATE_LIST()
        End If
    End Sub

    Private Sub btnReserveModify3_Click(sender As Object, e As EventArgs) Handles btnTodayReserveModify.Click
        sbMemberReserveModify()
    End Sub
    Private Sub lvReserveToday_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveToday.DoubleClick
        sbMemberReserveModify()
    End Sub

    Private Sub btnTodayReserveStatus_Click(sender As Object, e As EventArgs) Handles btnTodayReserveStatus.Click
        sbMemberReserveStatusUpdate()
    End Sub
    ''' <summary>
    ''' Opens the status dialog for the reservation held in intReserveKey, along with whatever
    ''' intMemberKey was last stored. Key 0 means nothing is selected, so the user is told to select
    ''' first and no dialog opens.
    ''' </summary>
    Private Sub sbMemberReserveStatusUpdate()
        If intReserveKey = 0 Then
            FUNC_MSGBOX.ShowMsg("상태를 변경할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim objFrm As New frmMemberReserveStatusModify
                With objFrm
                    .intMemberKey = intMemberKey
                    .intReserveKey = intReserveKey
                End With
                If objFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    UPDATE_LIST()
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnReserveRemove3_Click(sender As Object, e As EventArgs) Handles btnTodayReserveRemove.Click
        sbMemberReserveRemove()
    End Sub

    Private Sub btnBookingText_Click(sender As Object, e As EventArgs) Handles btnTodayBookingText.Click
        sbReserveText()
    End Sub
    Private Sub btnListReserveText_Click(sender As Object, e As EventArgs) Handles btnListReserveText.Click
        sbReserveText()
    End Sub
    ''' <summary>
    ''' Shows strReserveText in the text dialog with False as its second argument. The dialog does
    ''' not change shared state, so no list reload follows.
    ''' </summary>
    Private Sub sbReserveText()
        Try
            Dim objFrm As New frmReserveText(strReserveText, False)
            objFrm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnTodayReserveView_Click(sender As Object, e As EventArgs) Handles btnTodayReserveView.Click
        sbReserveView()
    End Sub
    Private Sub btnOutReserveView_Click(sender As Object, e As EventArgs) Handles btnOutReserveView.Click
        sbReserveView()
    End Sub
    Private Sub btnListReserveView_Click(sender As Object, e As EventArgs) Handles btnListReserveView.Click
        sbReserveView()
    End Sub
    ''' <summary>
    ''' Opens the reservation's web page in the browser through RcUserLib.fnShowWebPage, or warns
    ''' when no reservation key is selected.
    ''' </summary>
    Private Sub sbReserveView()
        If intReserveKey = 0 Then
            FUNC_MSGBOX.ShowMsg("예약 페이지를 확인할 예약건을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                ' The rid parameter is not the raw key but (intReserveKey + 255) * 9; for example,
                ' key 10 gives (10 + 255) * 9 = 2385. The uid parameter is the logged-in user key.
                Dim strURL As String = String.Format("https://booking.example/shop/page/confirm.html?mode=admin&uid={0}&rid={1}", VARS.VARS_LOGIN_USER_KEY, ((intReserveKey + 255) * 9))
                If strURL.Length > 0 Then
                    RiverControl.RcUserLib.fnShowWebPage(strURL)
                Else
                    FUNC_MSGBOX.ShowMsg("접속할 수 있는 예약 페이지가 없습니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' One handler serves the same button on all six tabs, so the service payment always goes to
    ''' the member stored by the last selection on any tab.
    ''' </summary>
    Private Sub btnTodayPaymentServiceAdd_Click(sender As Object, e As EventArgs) Handles btnTodayPaymentServiceAdd.Click, btnCalendarPaymentServiceAdd.Click, btnUserPaymentServiceAdd.Click, btnRoomPaymentServiceAdd.Click, btnWeekPaymentServiceAdd.Click, btnListPaymentServiceAdd.Click
        FUNC_MEMBER.fnMemberPaymentServiceAdd(ParentForm, intMemberKey)
    End Sub

    Private Sub btnPaymentAdd_Click(sender As Object, e As EventArgs) Handles btnTodayPaymentAdd.Click, btnCalendarPaymentAdd.Click, btnRoomPaymentAdd.Click, btnUserPaymentAdd.Click, btnWeekPaymentAdd.Click, btnListPaymentAdd.Click
        ' Payment add passes both the current member and reservation keys, with 0 and -1 as the
        ' last two arguments, for whichever tab's button was pressed.
        FUNC_MEMBER.fnMemberPaymentAdd(ParentForm, intMemberKey, intReserveKey, 0, -1)
    End Sub

    Private Sub btnCounselAdd_Click(sender As Object, e As EventArgs) Handles btnTodayCounselAdd.Click, btnCalendarCounselAdd.Click, btnRoomCounselAdd.Click, btnUserCounselAdd.Click, btnWeekCounselAdd.Click, btnListCounselAdd.Click
        FUNC_COUNSEL.fnMemberCounselAdd(ParentForm, intMemberKey, 0)
    End Sub

    ''' <summary>
    ''' Calling needs a selected row in today's list, and masking must be off: any
    ''' VARS_MOBILE_MASK_INFO_TF above 0 blocks the call. The number comes from the row Tag's
    ''' "Mobile1" code, read through RcCode.
    ''' </summary>
    Private Sub btnTodayCall_Click(sender As Object, e As EventArgs) Handles btnTodayCall.Click
        If lvReserveToday.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("예약 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Else
                sbKtCall(RcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCode("Mobile1"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty numbers are refused with a message. Otherwise '.', '_', '-' and spaces are stripped,
    ''' so "010-1234 5678" becomes "01012345678", before MemberPhoneCall is raised. The event
    ''' carries intMemberKey, the stored member key, not a key read from the clicked row.
    ''' </summary>
    Private Sub sbKtCall(ByVal strPhoneNumber As String)
        If strPhoneNumber.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("전화번호가 없습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                strPhoneNumber = strPhoneNumber.Replace(".", "")
                strPhoneNumber = strPhoneNumber.Replace("_", "")
                strPhoneNumber = strPhoneNumber.Replace("-", "")
                strPhoneNumber = strPhoneNumber.Replace(" ", "")
                RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnTodaySms_Click(sender As Object, e As EventArgs) Handles btnTodaySms.Click
        ' Passes today's list view so the SMS routine can work from its rows, together with the
        ' current member key.
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvReserveToday, False)
    End Sub

    Private Sub btnTodayExcel_Click(sender As Object, e As EventArgs) Handles btnTodayExcel.Click
        ' Exports today's list with the codepage from settings, then writes a run entry to the
        ' work log.
        RcExcel.fnExcelOutput(lvReserveToday, "예약현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "예약 내역 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Builds the print header from each filter combo that has a selection, joined with " / ". Trim
    ''' then TrimEnd('/') strips the trailing separator, so "Type / Room / " becomes "Type / Room "
    ''' (one trailing space remains).
    ''' </summary>
    Private Sub btnTodayPrint_Click(sender As Object, e As EventArgs) Handles btnTodayPrint.Click
        Dim strPrintCondition As String = ""
        If cboReserveTypeToday.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveTypeToday.fnGetSelectedText() & " / "
        End If
        If cboReserveStatusToday.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveStatusToday.fnGetSelectedText() & " / "
        End If
        If cboReserveRoomNameToday.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveRoomNameToday.fnGetSelectedText() & " / "
        End If
        If cboReserveUserNameToday.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveUserNameToday.fnGetSelectedText() & " / "
        End If
        strPrintCondition = strPrintCondition.Trim.TrimEnd("/"c)

        ' The printout uses the list view columns as shown, the date picker's print date, the
        ' filter text, and the row count followed by a unit suffix.
        Dim objPrint As New RcPrintV2(lvReserveToday, "오늘예약현황", dtpReserveDateToday.fnGetPrintDate, strPrintCondition, "", lvReserveToday.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        objPrint.sbPrintDocument()
    End Sub

    ''' <summary>
    ''' Form printing needs both a member and a reservation selected; the member check comes first,
    ''' so with neither selected only the member message appears.
    ''' </summary>
    Private Sub btnTodayPrintForm_Click(sender As Object, e As EventArgs) Handles btnTodayPrintForm.Click, btnListPrintForm.Click
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If intReserveKey = 0 Then
                FUNC_MSGBOX.ShowMsg("예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                FUNC_MEMBER.fnMemberFormPrint(ParentForm, intMemberKey, strMemberName, strMemberMobile, strMemberFax, 0, 0, intReserveKey)
            End If
        End If
    End Sub
#End Region

#Region "요청예약 - 키워드검색/예약추가/변경/삭제/상태변경/메세지전송/내역인쇄"


    ''' <summary>
    ''' The requested-reservations tab has no own loader here: refresh, Enter in the keyword box and
    ''' the search button all reload through UPDATE_LIST.
    ''' </summary>
    Private Sub btnOutRefresh_Click(sender As Object, e As EventArgs) Handles btnOutRefresh.Click
        UPDATE_LIST()
    End Sub
    Private Sub txtOutSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtOutSearchKeyword.KeyEnter
        UPDATE_LIST()
    End Sub
    Private Sub btnOutSearchKeyword_Click(sender As Object, e As EventArgs) Handles btnOutSearchKeyword.Click
        UPDATE_LIST()
    End Sub


    Private Sub btnOutMemberInfo_Click(sender As Object, e As EventArgs) Handles btnOutMemberInfo.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    Private Sub btnReserveStatusOut_Click(sender As Object, e As EventArgs) Handles btnReserveStatusOut.Click
        ' Opens the member's reservation-status popup for the stored member key, whichever row was
        ' last selected on any tab.
        FUNC_RESERVE.fnMemberReserveStatus(ParentForm, intMemberKey)
    End Sub

    Private Sub btnOutReserveModify_Click(sender As Object, e As EventArgs) Handles btnOutReserveModify.Click
        sbMemberReserveModify()
    End Sub
    Private Sub lvOutReserveList_DoubleClick(sender As Object, e As EventArgs) Handles lvOutReserveList.DoubleClick
        sbMemberReserveModify()
    End Sub

    Private Sub btnOutReserveFix_Click(sender As Object, e As EventArgs) Handles btnOutReserveStatus.Click
        sbMemberReserveStatusUpdate()
    End Sub

    Private Sub btnOutReserveRemove_Click(sender As Object, e As EventArgs) Handles btnOutReserveRemove.Click
        sbMemberReserveRemove()
    End Sub

    ''' <summary>
    ''' Same masking and selection rules as today's call button, but the number is read from the
    ''' requested-reservations list.
    ''' </summary>
    Private Sub btnOutReserveCall_Click(sender As Object, e As EventArgs) Handles btnOutReserveCall.Click
        If lvOutReserveList.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("예약 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Else
                sbKtCall(RcCode.fnCtype(lvOutReserveList.SelectedItems(0).Tag).fnCode("Mobile1"))
            End If
        End If
    End Sub

    Private Sub btnOutReserveSms_Click(sender As Object, e As EventArgs) Handles btnOutReserveSms.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvOutReserveList, False)
    End Sub

    Private Sub btnOutReserveExcel_Click(sender As Object, e As EventArgs) Handles btnOutReserveExcel.Click
        RcExcel.fnExcelOutput(lvOutReserveList, "요청예약", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "요청 예약 내역 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Only the user-name filter goes into the header here, and the date shown is taken from
    ''' dtpReserveDate2, the date picker of the full list tab.
    ''' </summary>
    Private Sub btnOutReservePrint_Click(sender As Object, e As EventArgs) Handles btnOutReservePrint.Click
        Dim strPrintCondition As String = ""
        If cboOutReserveUserName.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboOutReserveUserName.fnGetSelectedText() & " / "
        End If
        strPrintCondition = strPrintCondition.Trim.TrimEnd("/"c)

        Dim objPrint As New RcPrintV2(lvOutReserveList, "요청예약", dtpReserveDate2.fnGetPrintDate, strPrintCondition, "", lvOutReserveList.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        objPrint.sbPrintDocument()

    End Sub
#End Region


#Region "주간달력 - DayUser/DarRoom/DayWeek AppointmentEvent 처리"

    ''' <summary>
    ''' The schedule controls carry a DataRow in each appointment Tag. A Tag whose type is String is
    ''' skipped, so clicking such an appointment keeps the previously stored keys.
    ''' </summary>
    Private Sub DayScheduleControl1_AppointmentSelected(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles dayRoom.AppointmentSelected, dayWeek.AppointmentSelected, dayUser.AppointmentSelected
        If Not CType(e.Appointment.Tag, Object).GetType.Equals("".GetType) Then
            intMemberKey = CType(e.Appointment.Tag, DataRow)("MemberKey")
            intReserveKey = CType(e.Appointment.Tag, DataRow)("ReserveKey")
            intReserveGroupKey = CType(e.Appointment.Tag, DataRow)("ReserveGroupKey")
        End If
    End Sub

    ''' <summary>
    ''' An empty-slot click on any of the three schedules becomes a reservation add seeded with the
    ''' slot's date and time. The dayUser control also fills the user name from the clicked column
    ''' header, and dayRoom fills the room name. The dayWeek control passes neither. Nothing happens
    ''' when the event has no date.
    ''' </summary>
    Private Sub DayScheduleControl1_AppointmentCreate(sender As Object, e As RiverSchedule.Events.AppointmentCreateEventArgs) Handles dayUser.AppointmentCreate, dayRoom.AppointmentCreate, dayWeek.AppointmentCreate
        If e.Date.HasValue Then
            Dim strSeedDate As String = e.Date.Value.ToString("yyyy-MM-dd HH:mm:ss")
            Dim strUserName As String = ""
            Dim strRoomName As String = ""
            If CType(sender, RiverSchedule.DayScheduleControl).Name.Equals("dayWeek") Then
                '주간출력 - ''
            Else
                If CType(sender, RiverSchedule.DayScheduleControl).Name.Equals("dayUser") Then
                    '사용자별출력 - 클릭된 사용자명
                    strUserName = e.HeaderText
                ElseIf CType(sender, RiverSchedule.DayScheduleControl).Name.Equals("dayRoom") Then
                    '룸별출력 - 클릭된 룸명
                    strRoomName = e.HeaderText
                End If
            End If
            Try
                Dim objFrm As New frmMemberReserveAddMemberDiv
                ' The member-type dialog returns OK for an existing member and Yes for a new
                ' member; any other result, such as Cancel, adds nothing.
                Dim intResult As DialogResult = objFrm.ShowDialog

                If intResult = DialogResult.OK Then
                    sbMemberReserveAdd(strSeedDate, strUserName, strRoomName)
                ElseIf intResult = DialogResult.Yes Then
                    sbNewMemberReserveAdd(strSeedDate, strUserName, strRoomName)
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Editing an appointment stores its reservation and group keys but not its member key, then
    ''' opens the modify dialog. intMemberKey keeps the value from the last selection.
    ''' </summary>
    Private Sub DayScheduleControl1_AppointmentEdit(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles dayUser.AppointmentEdit, dayRoom.AppointmentEdit, dayWeek.AppointmentEdit
        If Not CType(e.Appointment.Tag, Object).GetType.Equals("".GetType) Then
            intReserveKey = CType(e.Appointment.Tag, DataRow)("ReserveKey")
            intReserveGroupKey = CType(e.Appointment.Tag, DataRow)("ReserveGroupKey")

            sbMemberReserveModify()
        End If
    End Sub


    ''' <summary>
    ''' Dragging an appointment opens the modify dialog pre-filled with the target time, plus the
    ''' target user or room column name for the user and room schedules.
    ''' </summary>
    Private Sub DayScheduleControl1_AppointmentMove(sender As Object, e As RiverSchedule.Events.AppointmentMoveEventArgs) Handles dayUser.AppointmentMove, dayRoom.AppointmentMove, dayWeek.AppointmentMove
        If Not CType(e.Appointment.Tag, Object).GetType.Equals("".GetType) Then
            intReserveKey = CType(e.Appointment.Tag, DataRow)("ReserveKey")
            intReserveGroupKey = CType(e.Appointment.Tag, DataRow)("ReserveGroupKey")
            ' On the user and room schedules only the time changes. The day comes from the
            ' appointment's own start and the time from NewDate, so a drag from 10:00 to 14:30
            ' yields the same day with "14:30:00".
            Dim strMoveDate As String = (e.Appointment.DateStart.ToString("yyyy-MM-dd") & " " & e.NewDate.ToString("HH:mm:ss")).Trim
            Dim strUserName As String = ""
            Dim strRoomName As String = ""

            ' The week schedule's columns are days, so the full NewDate, including a new day,
            ' becomes the move date.
            If CType(sender, RiverSchedule.DayScheduleControl).Name.Equals("dayWeek") Then
                '주간출력 - 시작일만 변경처리
                strMoveDate = e.NewDate.ToString("yyyy-MM-dd HH:mm:ss")
            Else
                If CType(sender, RiverSchedule.DayScheduleControl).Name.Equals("dayUser") Then
                    '사용자별출력 - 클릭된 사용자명
                    strUserName = e.HeaderText
                ElseIf CType(sender, RiverSchedule.DayScheduleControl).Name.Equals("dayRoom") Then
                    '룸별출력 - 클릭된 룸명
                    strRoomName = e.HeaderText
                End If
            End If

            sbMemberReserveModify(strMoveDate, strUserName, strRoomName)
        End If
    End Sub
#End Region

#Region "주간달력 - 키워드검색/예약추가/변경/삭제/상태변경/메시지전송/내역인쇄"


    Private Sub dtpWeekDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpWeekDate.DateValueChanged
        UPDATE_LIST()
    End Sub
    Private Sub btnSearchKeywordWeek_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordWeek.Click
        UPDATE_LIST()
    End Sub


    Private Sub btnWeekRefresh_Click(sender As Object, e As EventArgs) Handles btnWeekRefresh.Click
        UPDATE_LIST()
    End Sub
    ''' <summary>
    ''' Toggling the cancelled-reservations checkbox reloads, as does any date change, search or
    ''' refresh on this tab.
    ''' </summary>
    Private Sub chkReserveCancelWeek_CheckedChanged() Handles chkReserveCancelWeek.CheckedChanged
        UPDATE_LIST()
    End Sub


    Private Sub btnMemberPopupWeek_Click(sender As Object, e As EventArgs) Handles btnMemberPopupWeek.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    Private Sub btnReserveStatusWeek_Click(sender As Object, e As EventArgs) Handles btnReserveStatusWeek.Click
        FUNC_RESERVE.fnMemberReserveStatus(ParentForm, intMemberKey)
    End Sub

    Private Sub btnWeekReserveAdd_Click(sender As Object, e As EventArgs) Handles btnWeekReserveAdd.Click
        sbMemberReserveAdd("", "", "")
    End Sub

    Private Sub btnWeekNewReserveAdd_Click(sender As Object, e As EventArgs) Handles btnWeekReserveAddNew.Click
        sbNewMemberReserveAdd("", "", "")
    End Sub

    Private Sub btnWeekReserveModify_Click(sender As Object, e As EventArgs) Handles btnWeekReserveModify.Click
        sbMemberReserveModify()
    End Sub
    Private Sub dgvCounsel_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        sbMemberReserveModify()
    End Sub

    Private Sub btnWeekReserveStatus_Click(sender As Object, e As EventArgs) Handles btnWeekReserveStatus.Click
        sbMemberReserveStatusUpdate()
    End Sub

    Private Sub btnWeekReserveDelete_Click(sender As Object, e As EventArgs) Handles btnWeekReserveRemove.Click
        sbMemberReserveRemove()
    End Sub

    ''' <summary>
    ''' Unlike the other tabs, the week tab has no row list, so SMS needs a stored member key and
    ''' passes an empty string in place of a list view.
    ''' </summary>
    Private Sub btnWeekSms_Click(sender As Object, e As EventArgs) Handles btnWeekSms.Click
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("SMS를 전송할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, "", False)
        End If
    End Sub


    Private Sub btnWeekPrint_Click(sender As Object, e As EventArgs) Handles btnWeekPrint.Click
        ' Prints the week schedule control itself rather than building an RcPrintV2 report.
        dayWeek.Print("주간 예약현황")
    End Sub
#End Region

#Region "달력 - AppointmentEvent 처리"


    ''' <summary>
    ''' The calendar's selection casts the Tag straight to DataRow without the String-type check the
    ''' schedule handlers use, and stores all three keys.
    ''' </summary>
    Private Sub UcCalendar1_PlanSelected(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles UcCalendar1.PlanSelected
        intMemberKey = CType(e.Appointment.Tag, DataRow)("MemberKey")
        intReserveKey = CType(e.Appointment.Tag, DataRow)("ReserveKey")
        intReserveGroupKey = CType(e.Appointment.Tag, DataRow)("ReserveGroupKey")
    End Sub

    ''' <summary>
    ''' A calendar slot click works like a schedule slot click, but always seeds the logged-in
    ''' user's name and no room.
    ''' </summary>
    Private Sub UcCalendar1_PlanAdd(sender As Object, e As RiverSchedule.Events.AppointmentCreateEventArgs) Handles UcCalendar1.PlanAdd
        If e.Date.HasValue Then
            Try
                Dim strSeedDate As String = e.Date.Value.ToString("yyyy-MM-dd HH:mm:ss")
                Dim objFrm As New frmMemberReserveAddMemberDiv
                Dim intResult As DialogResult = objFrm.ShowDialog
                If intResult = DialogResult.OK Then
                    sbMemberReserveAdd(strSeedDate, VARS.VARS_LOGIN_USER_NAME, "")
                ElseIf intResult = DialogResult.Yes Then
                    sbNewMemberReserveAdd(strSeedDate, VARS.VARS_LOGIN_USER_NAME, "")
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stores the reservation and group keys, keeping the earlier member key, then opens the modify
    ''' dialog.
    ''' </summary>
    Private Sub UcCalendar1_PlanEdit(sender As Object, e As RiverSchedule.Events.AppointmentEditEventArgs) Handles UcCalendar1.PlanEdit
        intReserveKey = CType(e.Appointment.Tag, DataRow)("ReserveKey")
        intReserveGroupKey = CType(e.Appointment.Tag, DataRow)("ReserveGroupKey")

        sbMemberReserveModify()
    End Sub

    ''' <summary>
    ''' A calendar move passes the full new date and time but no user or room, so the optional
    ''' parameters stay empty.
    ''' </summary>
    Private Sub UcCalendar1_PlanMove(sender As Object, e As RiverSchedule.Events.AppointmentMoveEventArgs) Handles UcCalendar1.PlanMove
        intReserveKey = CType(e.Appointment.Tag, DataRow)("ReserveKey")
        intReserveGroupKey = CType(e.Appointment.Tag, DataRow)("ReserveGroupKey")
        Dim strMoveDate As String = e.NewDate.ToString("yyyy-MM-dd HH:mm:ss")

        sbMemberReserveModify(strMoveDate)
    End Sub

    ''' <summary>
    ''' Selecting a day reloads only the day's member list for that date through
    ''' UpdateList_Calendar_Member, not the full UPDATE_LIST.
    ''' </summary>
    Private Sub UcCalendar1_SlotSelected(sender As Object, e As RiverSchedule.Events.SlotEventArgs) Handles UcCalendar1.SlotSelected
        UpdateList_Calendar_Member(e.Date.Value)
    End Sub

#End Region

#Region "달력 예약현황 - 키워드검색/예약추가/변경/삭제/상태변경/메세지전송/내역인쇄"


    Private Sub dtpReserveDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveDate.DateValueChanged
        UPDATE_LIST()
    End Sub

    Private Sub txtReserveKeywordCalendar_KeyEnter(sender As Object, e As EventArgs) Handles txtReserveKeywordCalendar.KeyEnter
        UPDATE_LIST()
    End Sub
    Private Sub btnSearchKeywordCalendar_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordCalendar.Click
        UPDATE_LIST()
    End Sub


    Private Sub btnReserveRefresh_Click(sender As Object, e As EventArgs) Handles btnReserveRefresh.Click
        UPDATE_LIST()
    End Sub

    Private Sub chkReserveCancelCalendar_CheckedChanged() Handles chkReserveCancelCalendar.CheckedChanged
        UPDATE_LIST()
    End Sub

    Private Sub btnMemberPopupCalendar_Click(sender As Object, e As EventArgs) Handles btnMemberPopupCalendar.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    Private Sub btnReserveStatusCalendar_Click(sender As Object, e As EventArgs) Handles btnReserveStatusCalendar.Click
        FUNC_RESERVE.fnMemberReserveStatus(ParentForm, intMemberKey)
    End Sub

    Private Sub btnReserveAdd_Click(sender As Object, e As EventArgs) Handles btnCalendarReserveAdd.Click
        ' Calendar-tab adds use the calendar's selected day as the seed date, formatted like the
        ' schedule seeds.
        sbMemberReserveAdd(UcCalendar1.getCalendar.DateSelected.ToString("yyyy-MM-dd HH:mm:ss"), "", "")
    End Sub

    Private Sub btnNewReserveAdd_Click(sender As Object, e As EventArgs) Handles btnCalendarReserveAddNew.Click
        sbNewMemberReserveAdd(UcCalendar1.getCalendar.DateSelected.ToString("yyyy-MM-dd HH:mm:ss"), "", "")
    End Sub

    ''' <summary>
    ''' Here the existing or new member choice is a Yes/No message box: Yes means an existing
    ''' member, and every other answer means a new member.
    ''' </summary>
    Private Sub calReserve_CarHeaderDoubleClick(ByVal CarDay As Integer)
        If FUNC_MSGBOX.ShowMsg("기존 회원 예약은 [예], 신규 회원 예약은 [아니요]를 선택하여 주세요.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
            sbMemberReserveAdd(UcCalendar1.getCalendar.DateSelected.ToString("yyyy-MM-dd HH:mm:ss"), "", "")
        Else
            sbNewMemberReserveAdd(UcCalendar1.getCalendar.DateSelected.ToString("yyyy-MM-dd HH:mm:ss"), "", "")
        End If
    End Sub

    Private Sub btnReserveModify_Click(sender As Object, e As EventArgs) Handles btnCalendarReserveModify.Click
        sbMemberReserveModify()
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveMemberCalendar.DoubleClick
        sbMemberReserveModify()
    End Sub

    ''' <summary>
    ''' Every modify path ends here, calling fnMemberReserveAdd with member key 0 and the stored
    ''' reservation key. The optional move date, user and room are empty for button and double-click
    ''' callers, and set for drags. Key 0 means nothing is selected. The list reloads only on True.
    ''' </summary>
    Private Sub sbMemberReserveModify(Optional strMoveDate As String = "", Optional strMoveUser As String = "", Optional strMoveRoom As String = "")
        If intReserveKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If FUNC_RESERVE.fnMemberReserveAdd(ParentForm, 0, intReserveKey, strMoveDate, "", strMoveUser, strMoveRoom) = True Then
                UPDATE_LIST()
            End If
        End If
    End Sub


    Private Sub btnCalendarReserveStatus_Click(sender As Object, e As EventArgs) Handles btnCalendarReserveStatus.Click
        sbMemberReserveStatusUpdate()
    End Sub


    Private Sub btnReserveRemove_Click(sender As Object, e As EventArgs) Handles btnCalendarReserveRemove.Click
        sbMemberReserveRemove()
    End Sub
    ''' <summary>
    ''' Deletes the selected reservation together with its group key after one confirmation. Any
    ''' answer other than No counts as confirmation.
    ''' </summary>
    Private Sub sbMemberReserveRemove()
        If intReserveKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> DialogResult.No Then
                ' Only a successful remove is logged, and the reservation and group keys are then
                ' reset to 0. After that, later modify, status or remove clicks show the
                ' select-first message instead of acting on the deleted row. The member key is
                ' kept.
                If FUNC_RESERVE.fnMemberReserveRemove(intReserveKey, intReserveGroupKey) Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 예약 내역 삭제", intMemberKey, 0, intReserveKey, 0, False)
                    intReserveKey = 0
                    intReserveGroupKey = 0
                    UPDATE_LIST()
                End If
            End If
        End If
    End Sub

    Private Sub btnCalendarCall_Click(sender As Object, e As EventArgs) Handles btnCalendarCall.Click
        If lvReserveMemberCalendar.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("예약 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Else
                ' Same masking and selection rules, reading the number from the calendar's day
                ' member list.
                sbKtCall(RcCode.fnCtype(lvReserveMemberCalendar.SelectedItems(0).Tag).fnCode("Mobile1"))
            End If
        End If
    End Sub

    Private Sub btnReserveSms2_Click(sender As Object, e As EventArgs) Handles btnCalendarSms.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvReserveMemberCalendar, False)
    End Sub

    ''' <summary>
    ''' Builds the header from the type, room and user filters; the status filter that today's tab
    ''' uses does not appear on this tab.
    ''' </summary>
    Private Sub btnCalendarPrint_Click(sender As Object, e As EventArgs) Handles btnCalendarPrint.Click
        Dim strPrintCondition As String = ""
        If cboReserveTypeCalendar.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveTypeCalendar.fnGetSelectedText() & " / "
        End If
        If cboReserveRoomNameCalendar.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveRoomNameCalendar.fnGetSelectedText() & " / "
        End If
        If cboReserveUserNameCalendar.fnGetSelectedText().Length > 0 Then
            strPrintCondition = strPrintCondition & cboReserveUserNameCalendar.fnGetSelectedText() & " / "
        End If
        strPrintCondition = strPrintCondition.Trim.TrimEnd("/"c)

        Dim objPrint As New RcPrintV2(lvReserveMemberCalendar, "예약현황", dtpReserveDate.fnGetPrintDate, strPrintCondition, "", lvReserveMemberCalendar.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        objPrint.sbPrintDocument()
    End Sub

    Private Sub btnCalendarPrint2_Click(sender As Object, e As EventArgs) Handles btnCalendarPrint2.Click
        ' Prints the month calendar control directly, separate from the list printout above.
        UcCalendar1.getCalendar.Print()
    End Sub
#End Region

#Region "예약현황 - 키워드검색/예약추가/변경/삭제/상태변경/메시지전송/내역인쇄"


    ''' <summary>
    ''' The full list tab reloads through UPDATE_LIST on refresh, a date change, Enter in the
    ''' keyword box, or the search button.
    ''' </summary>
    Private Sub btnReserveRefresh2_Click(sender As Object, e As EventArgs) Handles btnReserveRefresh2.Click
        UPDATE_LIST()
    End Sub


    Private Sub dtpReserveDate2_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveDate2.DateValueChanged
        UPDATE_LIST()
    End Sub

    Private Sub txtReserveKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtReserveKeyword.KeyEnter
        UPDATE_LIST()
    End Sub
    Private Sub btnReserveSearch_Click(sender As Object, e As EventArgs) Handles btnReserveSearch.Click
        UPDATE_LIST()
    End Sub

    Private Sub btnMemberPopupList_Click(sender As Object, e As EventArgs) Handles btnMemberPopupList.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub
    Private Sub btnReserveStatusList_Click(sender As Object, e As EventArgs) Handles btnReserveStatusList.Click
        FUNC_RESERVE.fnMemberReserveStatus(ParentForm, intMemberKey)
    End Sub
    ''' <summary>
    ''' Modify, double-click and status on the full list reuse the shared routines, so they act on
    ''' the keys stored by the last selection on any tab.
    ''' </summary>
    Private Sub btnListReserveModify_Click(sender As Object, e As EventArgs) Handles btnListReserveModify.Click
        sbMemberReserveModify()
    End Sub
    Private Sub lvReserveList_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveMemberList.DoubleClick
        sbMemberReserveModify()
    End Sub

    Private Sub btnListReserveStatus_Click(sender As Object, e As EventArgs) Handles btnListReserveStatus.Click
        sbMemberReserveStatusUpdate()
    End Sub
#End Region


End Class
