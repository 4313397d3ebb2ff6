' Event handlers for the reservation screen: today's reservation list (single or batch delete,
' call, SMS, Excel export, print), the per-user and per-room day schedules, and the selection
' handlers of several lists and grids. Selection handlers write the shared fields intMemberKey,
' intReserveKey and intReserveGroupKey, and for some lists also name, mobile and fax. The shared
' actions (add, modify, status update, remove, SMS, popup) then read those fields. Clearing a
' selection resets the keys to 0, which those actions treat as nothing chosen. Every date, filter,
' refresh or close-setting change reloads through update_list.
Imports System.Drawing.Printing
Imports RiverControl
Imports RiverControl.RcInterface.frmDialog

Imports RiverSchedule
Imports RiverSchedule.DayScheduleControl

Partial Public Class ucReserveList
    Inherits uc00UserControl

    ''' <summary>
    ''' Signature for a handler that takes a member key and a phone number.
    ''' </summary>
    Public Delegate Sub MemberPhoneCallEventHandler(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String)

#Region "02. 금일 예약 현황"

    ''' <summary>
    ''' Works in two modes. With checkboxes off, it removes the currently selected reservation
    ''' through sbMemberReserveRemove. With checkboxes on, it batch-deletes the checked rows after a
    ''' confirmation and a password dialog.
    ''' </summary>
    Private Sub btnReserveRemove2_Click(sender As System.Object, e As System.EventArgs) Handles btnListReserveRemove.Click
        ' In this file, only btnListReserveRemoveAll_Click turns CheckBoxes on, so this check
        ' tells batch mode from single mode.
        If lvReserveMemberList.CheckBoxes = False Then
            Call sbMemberReserveRemove()
            Exit Sub
        End If
        If lvReserveMemberList.CheckedItems.Count = 0 Then
            Call ShowMsg("삭제할 예약 내역을 먼저 체크하여 주세요.", vbExclamation)
            Exit Sub
        End If
        If ShowMsg("체크한 내역을 삭제하시겠습니까?" & vbCrLf & _
                    "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = DialogResult.No Then Exit Sub

        ' The password dialog is the last gate: Cancel leaves before any row is touched, and Using
        ' disposes the form on both paths.
        Using ff As New frmUserPwdConfirm()
            If ff.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End Using

        ' Counts only the removals that return True, so the log and the message report successes.
        ' For example, 5 checked rows with one failure report "4건".
        Dim intCount As Integer = 0
        For Each lvItm As ListViewItem In lvReserveMemberList.CheckedItems
            ' Each item's Tag holds an RcCode whose "ReserveKey" code identifies the reservation
            ' to delete.
            If fnMemberReserveRemove(CInt(rcCode.fnCtype(lvItm.Tag).fnCode("ReserveKey")), 0) Then
                intCount += 1
            End If
        Next

        ' One log entry is written for the whole batch, not one per row.
        Call fnAddWorking(WORK_DELETE, "예약 일괄 삭제(" & intCount & "건)", 0, 0, 0, 0, False)
        Call ShowMsg(intCount & "건의 예약이 삭제되었습니다.", vbInformation)

        ' The stored keys may point at rows that were just deleted, so they are cleared before
        ' update_list rebuilds the lists.
        intReserveKey = 0
        intReserveGroupKey = 0

        Call update_list()
    End Sub

    ''' <summary>
    ''' Only switches the list into multi-check mode; the deletion itself happens on the next click
    ''' of btnListReserveRemove.
    ''' </summary>
    Private Sub btnListReserveRemoveAll_Click(sender As System.Object, e As System.EventArgs) Handles btnListReserveRemoveAll.Click
        lvReserveMemberList.CheckBoxes = True
        lvReserveMemberList.MultiSelect = True
        Call ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", vbInformation)
    End Sub
    ''' <summary>
    ''' Dials the Mobile1 code from the first selected row's Tag. It is refused while the masking
    ''' setting is above 0, because the stored number would be the masked one.
    ''' </summary>
    Private Sub btnReserveCall1_Click(sender As System.Object, e As System.EventArgs) Handles btnListCall.Click
        If lvReserveMemberList.SelectedItems.Count = 0 Then
            Call ShowMsg("예약 내역을 먼저 선택하여주세요.", vbExclamation)
            Exit Sub
        End If

        If VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", vbExclamation)
            Exit Sub
        End If

        Call sbKtCall(CStr(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCode("Mobile1")))
    End Sub

    Private Sub btnReserveSms1_Click(sender As System.Object, e As System.EventArgs) Handles btnListSms.Click
        ' Passes the list view itself, so the SMS routine can take its recipients from the list
        ' rather than from intMemberKey alone.
        Call fnMemberSmsSend(Me.ParentForm, intMemberKey, lvReserveMemberList, False)
    End Sub


    Private Sub btnReserveExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnListExcel.Click
        ' Exports the rows shown, using the code page from settings, then logs the export.
        Call RcExcel.fnExcelOutput(lvReserveMemberList, "예약현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call fnAddWorking(WORK_RUN, "회원 예약 내역 엑셀 변환", 0, 0, 0, 0, False)
    End Sub


    Private Sub btnReservePrint_Click(sender As System.Object, e As System.EventArgs) Handles btnListPrint.Click
        ' Builds the print caption from the non-empty combo texts, each followed by " / ".
        Dim strConditional As String = ""
        If cboReserveTypeList.fnGetSelectedText.Length > 0 Then strConditional &= cboReserveTypeList.fnGetSelectedText & " / "
        If cboReserveStatusList.fnGetSelectedText.Length > 0 Then strConditional &= cboReserveStatusList.fnGetSelectedText & " / "
        If cboReserveRoomNameList.fnGetSelectedText.Length > 0 Then strConditional &= cboReserveRoomNameList.fnGetSelectedText & " / "
        If cboReserveUserNameList.fnGetSelectedText.Length > 0 Then strConditional &= cboReserveUserNameList.fnGetSelectedText & " / "

        ' Trim drops the trailing space and TrimEnd drops the last slash. For example, "A / B / "
        ' becomes "A / B " (one space stays), and with no filters the caption is "".
        strConditional = strConditional.Trim.TrimEnd("/"c)

        ' The footer shows the row count followed by "명"; the date comes from dtpReserveDate2.
        Dim pm As New RcPrintV2(lvReserveMemberList, "예약현황", dtpReserveDate2.fnGetPrintDate, strConditional, "", lvReserveMemberList.Items.Count & "명", VARS_LOGIN_COMPANY_TITLE, True)
        pm.sbPrintDocument()
    End Sub
#End Region

#Region "03. 담당별 예약 내역"

    ''' <summary>
    ''' Date, keyword, refresh and cancel-checkbox changes on the per-user schedule only reload
    ''' everything through update_list.
    ''' </summary>
    Private Sub dtpReserveDateUser_DateValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpReserveDateUser.DateValueChanged
        Call update_list()
    End Sub


    Private Sub btnSearchKeywordUser_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchKeywordUser.Click
        Call update_list()
    End Sub

    Private Sub btnRefreshUser_Click(sender As System.Object, e As System.EventArgs) Handles btnRefreshUser.Click
        Call update_list()
    End Sub
    ''' <summary>
    ''' Declared without parameters; VB's relaxed delegate binding lets it still handle
    ''' CheckedChanged.
    ''' </summary>
    Private Sub chkReserveCancelUser_CheckedChanged() Handles chkReserveCancelUser.CheckedChanged
        Call update_list()
    End Sub
    Private Sub btnMemberPopupUser_Click(sender As System.Object, e As System.EventArgs) Handles btnMemberPopupUser.Click
        Call fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub btnReserveStatusUser_Click(sender As System.Object, e As System.EventArgs) Handles btnReserveStatusUser.Click
        Call fnMemberReserveStatus(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub btnReserveAddUser_Click(sender As System.Object, e As System.EventArgs) Handles btnUserReserveAdd.Click
        ' The per-user schedule passes its current start date as the default date for the new
        ' reservation; the per-room buttons pass "" instead.
        Call sbMemberReserveAdd(dtpReserveDateUser.fnGetStartDate, "", "")
    End Sub
    Private Sub btnNewReserveAddUser_Click(sender As System.Object, e As System.EventArgs) Handles btnUserReserveAddNew.Click
        Call sbNewMemberReserveAdd(dtpReserveDateUser.fnGetStartDate, "", "")
    End Sub

    Private Sub btnReserveModifyUser_Click(sender As System.Object, e As System.EventArgs) Handles btnUserReserveModify.Click
        Call sbMemberReserveModify("", "", "")
    End Sub

    Private Sub btnUserReserveStatus_Click(sender As System.Object, e As System.EventArgs) Handles btnUserReserveStatus.Click
        Call sbMemberReserveStatusUpdate()
    End Sub
    Private Sub btnReserveDeleteUser_Click(sender As System.Object, e As System.EventArgs) Handles btnUserReserveRemove.Click
        Call sbMemberReserveRemove()
    End Sub

    Private Sub btnSmsUser_Click(sender As System.Object, e As System.EventArgs) Handles btnUserSms.Click
        ' Stops early when no member is selected, i.e. when the key is still 0.
        If intMemberKey = 0 Then
            Call ShowMsg("SMS를 전송할 회원을 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Call fnMemberSmsSend(Me.ParentForm, intMemberKey, "", False)
    End Sub

    Private Sub btnUserPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnUserPrint.Click
        ' The title is CUSTOM_NAME_USERNAME followed by " 예약현황".
        Call dayUser.Print(CUSTOM_NAME_USERNAME & " 예약현황")
    End Sub
#End Region

#Region "04. 호실별 예약현황"

    Private Sub dtpReserveDateRoom_DateValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpReserveDateRoom.DateValueChanged
        Call update_list()
    End Sub


    Private Sub btnSearchKeywordRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchKeywordRoom.Click
        Call update_list()
    End Sub

    Private Sub btnRefreshRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnRefreshRoom.Click
        Call update_list()
    End Sub
    Private Sub chkReserveCancelRoom_CheckedChanged() Handles chkReserveCancelRoom.CheckedChanged
        Call update_list()
    End Sub


    Private Sub chkReserveCancelSpecific_CheckedChanged() Handles chkReserveCancelSpecific.CheckedChanged
        ' The designer's Checked raises this before the room combo is filled; Load builds the
        ' columns then, as update_list waits for the same flag.
        If Not FORM_LOAD_COMPLETE_TF Then Return
        ' Rebuilds the columns before reloading, because the checkbox adds or removes the leading
        ' unassigned column.
        Call sbInitComboRoom()
        Call update_list()
    End Sub
    ''' <summary>
    ''' Builds dayRoom's columns from cboReserveRoomNameToday. Combo index 0 is never used, so there
    ''' is one column per remaining item, plus a leading "미지정" column when chkReserveCancelSpecific
    ''' is checked. Example: 4 combo items with the box checked give 1 + 3 = 4 columns [미지정, item1,
    ''' item2, item3]. Unchecked, they give 3 columns [item1, item2, item3].
    ''' </summary>
    Private Sub sbInitComboRoom()
        Dim intColCount As Integer = 0
        If chkReserveCancelSpecific.Checked Then
            intColCount = 1
        End If
        intColCount += cboReserveRoomNameToday.Items.Count - 1

        Dim strHeaderNames(intColCount - 1) As String
        Dim intCount As Integer = 0
        If chkReserveCancelSpecific.Checked Then
            strHeaderNames(0) = "미지정"
        End If
        ' The upper bound removes the extra column again, so the loop always visits combo indices
        ' 1 to Items.Count-1. The target slot is intCount when checked (after 미지정) and intCount-1
        ' otherwise.
        For intCount = 1 To intColCount - IIf(chkReserveCancelSpecific.Checked, 1, 0)
            strHeaderNames(intCount - IIf(chkReserveCancelSpecific.Checked, 0, 1)) = rcCode.fnCtype(cboReserveRoomNameToday.Items(intCount)).fnText
        Next

        dayRoom.NumOfColumn = intColCount
        dayRoom.HeaderNames = strHeaderNames
        ' A failure while setting the 24-hour flag is discarded, so the hour settings below are
        ' still applied.
        Try
            dayRoom.Show24TF = VARS_RESERVE_24HOUR_TF
        Catch ex As Exception

        End Try

        dayRoom.WorkStartHour = VARS_RESERVE_BIZ_HOUR_START
        ' The control receives one more than the configured end hour; for example, an end of 18 is
        ' passed as 19.
        dayRoom.WorkEndHour = VARS_RESERVE_BIZ_HOUR_END + 1

        ' Forces a repaint so the new columns and hours appear immediately.
        dayRoom.Invalidate()

    End Sub

    Private Sub btnMemberPopupRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnMemberPopupRoom.Click
        Call fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub btnReserveStatusRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnReserveStatusRoom.Click
        Call fnMemberReserveStatus(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub btnReserveAddRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnRoomReserveAdd.Click
        Call sbMemberReserveAdd("", "", "")
    End Sub
    Private Sub btnNewReserveAddRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnNewReserveAddRoom.Click
        Call sbNewMemberReserveAdd("", "", "")
    End Sub
    Private Sub btnReserveModifyRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnRoomReserveModify.Click
        Call sbMemberReserveModify("", "", "")
    End Sub

    ''' <summary>
    ''' Double-clicking a cell opens the modify flow for the reservation whose keys the selection
    ''' handlers last stored.
    ''' </summary>
    Private Sub dgvReserveRoom_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        Call sbMemberReserveModify("", "", "")
    End Sub
    Private Sub btnRoomReserveStatus_Click(sender As System.Object, e As System.EventArgs) Handles btnRoomReserveStatus.Click
        Call sbMemberReserveStatusUpdate()
    End Sub
    Private Sub btnReserveDeleteRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnRoomReserveRemove.Click
        Call sbMemberReserveRemove()
    End Sub

    ''' <summary>
    ''' 주간 휴무 설정
    ''' </summary>
    Private Sub btnReserveWeekClose_Click(sender As Object, e As System.EventArgs) Handles btnReserveWeekClose.Click, btnReserveUserClose.Click, btnReserveRoomClose.Click
        ' Shared by the weekly, per-user and per-room close buttons. The lists are reloaded after
        ' the dialog closes, since closures can change what the schedules show. Any exception,
        ' including one from update_list, is discarded.
        Try
            Using ff As New frmReserveCloseList()
                ff.ShowDialog()
            End Using
            Call update_list()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btnSmsRoom_Click(sender As System.Object, e As System.EventArgs) Handles btnRoomSms.Click
        ' Same guard as the per-user SMS button: a key of 0 means no member is selected.
        If intMemberKey = 0 Then
            Call ShowMsg("SMS를 전송할 회원을 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Call fnMemberSmsSend(Me.ParentForm, intMemberKey, "", False)
    End Sub

    Private Sub btnroomPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnRoomPrint.Click
        Call dayRoom.Print("호실별 예약현황")
    End Sub
#End Region


    ''' <summary>
    ''' Stores the selected time slot, or -1 when nothing is selected.
    ''' </summary>
    Private Sub lvReserveTodaySum_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvReserveTodaySum.SelectedIndexChanged
        If lvReserveTodaySum.SelectedItems.Count = 0 Then
            intReserveTime = -1
            Exit Sub
        End If
        Try

            ' Prefers the row's ReserveTime column, where DBNull becomes 0. Otherwise the item
            ' text is converted to Integer; non-numeric text throws and is reported.
            If rcCode.fnCtype(lvReserveTodaySum.SelectedItems(0).Tag).fnCodeExists("ReserveTime") Then
                intReserveTime = CTypeDBNull(DirectCast(rcCode.fnCtype(lvReserveTodaySum.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveTime"), 0)
            Else
                intReserveTime = rcCode.fnCtype(lvReserveTodaySum.SelectedItems(0).Tag).fnText
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Loads member and reservation data from the selected row's DataRow into the shared fields;
    ''' clearing the selection resets all six.
    ''' </summary>
    Private Sub lvReserveToday_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvReserveToday.SelectedIndexChanged
        If lvReserveToday.SelectedItems.Count = 0 Then
            intMemberKey = 0
            strMemberName = ""
            strMemberMobile = ""
            strMemberFax = ""
            intReserveKey = 0
            intReserveGroupKey = 0
            Exit Sub
        End If

        ' If a column is missing or DBNull, the cast throws. Fields assigned before that point
        ' keep their new values, and later ones keep their old values.
        Try
            intMemberKey = CInt(DirectCast(rcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("MemberKey"))
            strMemberName = CStr(DirectCast(rcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("MemberName"))
            strMemberMobile = CStr(DirectCast(rcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("Mobile1"))
            strMemberFax = CStr(DirectCast(rcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("FaxNum"))

            intReserveKey = CInt(DirectCast(rcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveKey"))
            intReserveGroupKey = CInt(DirectCast(rcCode.fnCtype(lvReserveToday.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveGroupKey"))

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets only the three keys; name, mobile and fax keep whatever an earlier selection left in
    ''' them.
    ''' </summary>
    Private Sub lvOutReserveList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvOutReserveList.SelectedIndexChanged

        If lvOutReserveList.SelectedItems.Count = 0 Then
            intMemberKey = 0
            intReserveKey = 0
            intReserveGroupKey = 0
            Exit Sub
        End If

        Try
            intMemberKey = CInt(DirectCast(rcCode.fnCtype(lvOutReserveList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("MemberKey"))
            intReserveKey = CInt(DirectCast(rcCode.fnCtype(lvOutReserveList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveKey"))
            intReserveGroupKey = CInt(DirectCast(rcCode.fnCtype(lvOutReserveList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveGroupKey"))
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub dgvCounsel_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Cell clicks and current-cell changes both go through sbReserveCellSelect, so the key
        ' handling lives in one place.
        Call sbReserveCellSelect(sender, e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub dgvCounsel_CurrentCellChanged(sender As Object, e As System.EventArgs)
        ' sender is typed Object here, so CurrentCell is reached through late binding.
        If sender.CurrentCell Is Nothing Then
            intMemberKey = 0
            intReserveKey = 0
            intReserveGroupKey = 0
            Exit Sub
        End If
        Call sbReserveCellSelect(sender, sender.CurrentCell.RowIndex, sender.CurrentCell.ColumnIndex)
    End Sub
    ''' <summary>
    ''' Row or column -1 is a header position, and a cell without a Tag is an empty slot; both clear
    ''' the three keys. Tagged cells supply the keys from their RcCode row.
    ''' </summary>
    Private Sub sbReserveCellSelect(ByVal sender As DataGridView, ByVal intRow As Integer, ByVal intCol As Integer)
        Try
            If intRow > -1 And intCol > -1 Then
                If sender.Rows(intRow).Cells(intCol).Tag IsNot Nothing Then
                    Dim code As RcCode = rcCode.fnCtype(sender.Rows(intRow).Cells(intCol).Tag)
                    intMemberKey = CInt(code.fnCodeRow.Item("MemberKey"))
                    intReserveKey = CInt(code.fnCodeRow.Item("ReserveKey"))
                    intReserveGroupKey = CInt(code.fnCodeRow.Item("ReserveGroupKey"))
                Else
                    intMemberKey = 0
                    intReserveKey = 0
                    intReserveGroupKey = 0
                End If

            Else
                intMemberKey = 0
                intReserveKey = 0
                intReserveGroupKey = 0
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Same key handling as the other lists, for the calendar-side member list.
    ''' </summary>
    Private Sub lvMember_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvReserveMemberCalendar.SelectedIndexChanged
        If lvReserveMemberCalendar.SelectedItems.Count = 0 Then
            intMemberKey = 0
            intReserveKey = 0
            intReserveGroupKey = 0
            Exit Sub
        End If

        Try
            intMemberKey = CInt(DirectCast(rcCode.fnCtype(lvReserveMemberCalendar.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("MemberKey"))
            intReserveKey = CInt(DirectCast(rcCode.fnCtype(lvReserveMemberCalendar.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveKey"))
            intReserveGroupKey = CInt(DirectCast(rcCode.fnCtype(lvReserveMemberCalendar.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveGroupKey"))
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the lvReserveToday handler for today's list, and feeds the delete, call and SMS
    ''' buttons above.
    ''' </summary>
    Private Sub lvReserveList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvReserveMemberList.SelectedIndexChanged
        If lvReserveMemberList.SelectedItems.Count = 0 Then
            intMemberKey = 0
            strMemberName = ""
            strMemberMobile = ""
            strMemberFax = ""
            intReserveKey = 0
            intReserveGroupKey = 0
            Exit Sub
        End If

        Try
            intMemberKey = CInt(DirectCast(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("MemberKey"))
            strMemberName = CStr(DirectCast(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("MemberName"))
            strMemberMobile = CStr(DirectCast(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("Mobile1"))
            strMemberFax = CStr(DirectCast(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("FaxNum"))

            intReserveKey = CInt(DirectCast(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveKey"))
            intReserveGroupKey = CInt(DirectCast(rcCode.fnCtype(lvReserveMemberList.SelectedItems(0).Tag).fnCodeRow, DataRow).Item("ReserveGroupKey"))
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub
#Region "선행 예약 리스트"


    ''' <summary>
    ''' Toggling the reservation-count view only reloads through update_list.
    ''' </summary>
    Private Sub chkViewReserveCountTF_CheckedChanged() Handles chkViewReserveCountTF.CheckedChanged
        Call update_list()
    End Sub

#End Region

#Region "스플리터"
    Private Sub Splitter1_SplitterMoved(sender As System.Object, e As System.Windows.Forms.SplitterEventArgs) Handles Splitter1.SplitterMoved
        ' Width changes during form setup are ignored, so layout code does not overwrite the saved
        ' width; after load, every move is saved at once.
        If FORM_LOAD_COMPLETE_TF Then
            My.Settings.CONFIG_RESERVE_CALENDAR_LIST_SIZE = lvReserveMemberCalendar.Size.Width
            My.Settings.Save()
        End If
    End Sub

    Private Sub Splitter1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Splitter1.MouseEnter
        ' Highlights the splitter while hovered; MouseLeave restores the gray (180, 180, 180).
        Splitter1.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Splitter1.MouseLeave
        Splitter1.BackColor = Color.FromArgb(180, 180, 180)
    End Sub
#End Region

End Class
