' Builds the two day-view schedules on the reservation screen and wires the handlers for the today
' tab. UpdateList_User and UpdateList_Room each run the same member-reservation procedure with
' their own tab's filters. Each turns the rows into Appointment objects and appends the closed
' time slots from a second procedure. It then sorts the list and hands it to dayUser or dayRoom.
' Both share the dt, intWork and intWorkRate fields and report row progress through
' BackgroundWorker1. The today-tab handlers reload through update_list or open member or booking
' dialogs using the intMemberKey and intReserveTime fields.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports RiverControl
Imports RiverControl.RcCode
Imports RiverSchedule.Data
Imports RenriLia.frmMain

Partial Public Class ucReserveList
  Inherits uc00UserControl

  ''' <summary>
  ''' Fills dayUser from the user tab's type, room and date filters. Bookings are headed by staff
  ''' name, and closed slots of CloseType 1 are added after them. Nothing is assigned to dayUser
  ''' until both queries have succeeded. If either query throws, the error is reported and the view
  ''' keeps its previous appointments.
  ''' </summary>
  Private Sub UpdateList_User()
    Dim strStatus As String
    Dim strSumRow As String
    Dim clrUserColor As Color

    Dim scheduleList As AppointmentList
    Dim schedule As Appointment

    Try
      Me.Cursor = Cursors.WaitCursor

      ' The result goes into the shared dt field, which the close-slot query below overwrites.
      ' @ReserveStatus is sent empty, so status filtering happens in the loop rather than in the
      ' query.
      dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                      New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                      New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                      New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                      New SqlParameter("@ReserveStatus", ""),
                                      New SqlParameter("@ReserveTypeKey", cboReserveTypeUser.fnGetSelectedKey),
                                      New SqlParameter("@ReserveRoomKey", cboReserveRoomNameUser.fnGetSelectedKey),
                                      New SqlParameter("@StartDate", dtpReserveDateUser.fnGetStartDate),
                                      New SqlParameter("@EndDate", dtpReserveDateUser.fnGetEndDate))


      ' The view is positioned on the first day of the selected range before its appointments are
      ' replaced.
      dayUser.Date = dtpReserveDateUser.fnGetStartDate
      strStatus = ""
      strSumRow = ""
      clrUserColor = Color.White

      scheduleList = New AppointmentList()
      If dt.Rows.Count > 0 Then
        For Each dr As DataRow In dt.Rows
          ' intWork is only incremented here, never zeroed, so the percentage is correct only if
          ' the caller sets it to zero before this loop. For example, with 8 rows the rates run
          ' 12.5, 25 and so on up to 100.
          intWork += 1
          intWorkRate = intWork / dt.Rows.Count * 100 '퍼센트율
          ' Progress is reported only when the floored percentage differs from the bar's current
          ' value, or on the last row. This avoids one report per row on large result sets.
          If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then
            BackgroundWorker1.ReportProgress(intWorkRate)
          End If

          ' Only 예약중 and 요청 bookings are shown unless the cancel checkbox is ticked. When it is
          ' ticked, every status passes, including 취소 and 부도.
          If dr.Item("ReserveStatus") = "예약중" Or dr.Item("ReserveStatus") = "요청" Or chkReserveCancelUser.Checked Then
            schedule = New Appointment
            schedule.Tag = dr
            ' The stored end time is used only when the end-time option is on and the start and
            ' end clock times differ. Otherwise the block is drawn at a fixed length of at least
            ' 30 minutes. A gap of 20 gives 30 minutes, and a gap of 60 gives 60.
            If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And CDate(dr.Item("ReserveDate")).ToString("HHmm") <> CDate(dr.Item("ReserveEnd")).ToString("HHmm") Then
              schedule.DateStart = dr.Item("ReserveDate")
              schedule.DateEnd = dr.Item("ReserveEnd")
            Else
              schedule.DateStart = dr.Item("ReserveDate")
              schedule.DateEnd = CDate(dr.Item("ReserveDate")).AddMinutes(Math.Max(30, VARS_RESERVE.VARS_RESERVE_MINUTE_GAP))
            End If
            ' Each branch sets both strStatus and strSumRow, so no text carries over from the
            ' previous row. strStatus is the subject prefix, and strSumRow is the state shown in
            ' the detail text.
            If dr.Item("ReserveStatus") = "취소" Then
              strStatus = "취소" & " "
              strSumRow = "취소"
              schedule.ColorTextBrush = New SolidBrush(Color.OrangeRed)
            ElseIf dr.Item("ReserveStatus") = "부도" Then
              strStatus = "부도" & " "
              strSumRow = "부도"
              schedule.ColorTextBrush = New SolidBrush(Color.OrangeRed)
            ElseIf dr.Item("ReserveStatus") = "요청" Then
              ' A 요청 whose start time has already passed loses its prefix and is reported as 완료.
              ' It keeps the blue text either way.
              If Now < CDate(dr.Item("ReserveDate")) Then
                strStatus = "요청" & " "
                strSumRow = "요청"
              Else
                strStatus = ""
                strSumRow = "완료"
              End If
              schedule.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
            Else
              ' This branch handles 예약중 and any other status let through by the checkbox. Future
              ' ones get image 0 and the 예약중 state, and past ones are shown as 완료.
              strStatus = ""
              If Now < CDate(dr.Item("ReserveDate")) Then
                strSumRow = "예약중"
                schedule.IconImage = imgReserve.Images.Item(0)
              Else
                strSumRow = "완료"
              End If
            End If
            ' The cutoff is midnight at the start of yesterday, so anything registered yesterday
            ' or today gets image 1. This check runs after the status branch, so it replaces the
            ' image 0 set for future bookings.
            If CDate(Now.AddDays(-1).ToString("yyyy-MM-dd")) < CDate(dr.Item("RegDate")) Then
              schedule.IconImage = imgReserve.Images.Item(1)
            End If

            ' An empty member name shows (모름) instead of a name looked up through FUNC_MEMBER.
            If dr.Item("MemberName").ToString.Length > 0 Then
              strStatus &= FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))
            Else
              strStatus &= "(모름)"
            End If

            schedule.Subject = strStatus
            ' Contents is the multi-line detail text. Its state line uses the derived strSumRow
            ' rather than the raw status, so a past 예약중 reads 완료.
            schedule.Contents = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & ": " & If(dr.Item("MemberName").ToString.Length > 0, FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName")), "(모름)") & vbCrLf _
                                & VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & ": " & dr.Item("NickName").ToString & vbCrLf _
                                & VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & ": " & RcUserLib.fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF) & vbCrLf _
                                & "──────────────────────" & vbCrLf _
                                & "상태: " & strSumRow & vbCrLf _
                                & "유형: " & dr.Item("ReserveTypeName").ToString & vbCrLf
            ' When start and end are identical, only one date-time is written. Otherwise the text
            ' shows the full start followed by ~ and the end time of day only.
            If dr.Item("ReserveDate") = dr.Item("ReserveEnd") Then
              schedule.Contents &= "일시: " & CDate(dr.Item("ReserveDate")).ToString($"yyyy-MM-dd {VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT}") & vbCrLf
            Else
              schedule.Contents &= "일시: " & CDate(dr.Item("ReserveDate")).ToString($"yyyy-MM-dd {VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT}") & "~" & CDate(dr.Item("ReserveEnd")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
            End If
            schedule.Contents &= "호실: " & dr.Item("ReserveRoomName").ToString & vbCrLf _
                                  & "인원: " & dr.Item("GuestCount").ToString + "명" & vbCrLf _
                                  & VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & ": " & dr.Item("ReserveUserName").ToString & vbCrLf _
                                  & "별도요청: " & dr.Item("RequestMent").ToString & vbCrLf _
                                  & "예약상품: " & dr.Item("ReserveProduct").ToString & vbCrLf _
                                  & "──────────────────────" & vbCrLf _
                                  & "기타메모: " & dr.Item("EtcMemo").ToString & vbCrLf _
                                  & "접수일자: " & CDate(dr.Item("RegDate")).ToString("yyyy-MM-dd HH:mm")

            ' Bookings with no staff name get the header 미지정, so they all share one header value.
            If dr.Item("ReserveUserName").ToString.Length = 0 Then
              schedule.HeaderText = "미지정"
            Else
              schedule.HeaderText = dr.Item("ReserveUserName").ToString
            End If

            ' A stored colour of -1 means no type colour, and Gainsboro is used instead. Any other
            ' value is read as a packed ARGB integer.
            If dr.Item("ReserveTypeBackColor") = -1 Then
              clrUserColor = Color.Gainsboro
            Else
              clrUserColor = Color.FromArgb(dr.Item("ReserveTypeBackColor"))
            End If
            schedule.ColorBlockBrush = New SolidBrush(clrUserColor)
            ' The light brush keeps the same RGB at alpha 32 out of 255, roughly an eighth of full
            ' opacity.
            schedule.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, clrUserColor.R, clrUserColor.G, clrUserColor.B))

            scheduleList.Add(schedule)
          End If
        Next
      End If

      ' CloseType 1 selects the closed slots for the per-user view, and the room view asks for 0.
      dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_CLOSE_SELECT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@CloseType", 1),
                                      New SqlParameter("@StartDate", dtpReserveDateUser.fnGetStartDate),
                                      New SqlParameter("@EndDate", dtpReserveDateUser.fnGetEndDate))

      If dt.Rows.Count > 0 Then
        clrUserColor = Color.Gainsboro
        For Each dr As DataRow In dt.Rows
          schedule = New Appointment
          ' Closed slots carry an empty string as Tag instead of a DataRow. Code reading Tag can
          ' use this to tell them apart from bookings.
          schedule.Tag = ""
          ' Closed slots use their stored start and end as they are, with no minimum length
          ' applied.
          schedule.DateStart = dr.Item("CloseTimeStart")
          schedule.DateEnd = dr.Item("CloseTimeEnd")
          schedule.Subject = "예약 불가"
          schedule.IconImage = imgReserve.Images.Item(2)
          ' CloseMemo is assigned directly without ToString, so it relies on the column holding
          ' text.
          schedule.Contents = dr.Item("CloseMemo")
          schedule.HeaderText = dr.Item("ReserveUserName").ToString
          schedule.ColorTextBrush = New SolidBrush(Color.Silver)
          schedule.ColorBlockBrush = New SolidBrush(clrUserColor)
          schedule.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, clrUserColor.R, clrUserColor.G, clrUserColor.B))

          scheduleList.Add(schedule)

        Next

      End If

      ' Bookings and closed slots are merged into one list, so they are sorted together before the
      ' view receives them.
      scheduleList.SortAppointments()
      dayUser.Appointments = scheduleList

    Catch ex As Exception
      fnErrorReport(Me.Text, ex)
    Finally
      ' Runs on success and on error, so the view is always repainted and the wait cursor is
      ' always cleared.
      dayUser.Invalidate()
      Me.Cursor = Cursors.Default

    End Try
  End Sub

  ''' <summary>
  ''' Works like UpdateList_User, but for the room tab. It filters by the staff name typed or chosen
  ''' in the combo instead of a room key. Blocks are headed by room name, and closed slots of
  ''' CloseType 0 are used.
  ''' </summary>
  Private Sub UpdateList_Room()
    Dim strStatus As String
    Dim clrUserColor As Color

    Dim scheduleList As AppointmentList
    Dim schedule As Appointment

    Try
      Me.Cursor = Cursors.WaitCursor

      ' Unlike the user query, this one sends @ReserveUserName and no @ReserveRoomKey.
      dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                      New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                      New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                      New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                      New SqlParameter("@ReserveStatus", ""),
                                      New SqlParameter("@ReserveTypeKey", cboReserveTypeRoom.fnGetSelectedKey),
                                      New SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboReserveUserNameRoom)),
                                      New SqlParameter("@StartDate", dtpReserveDateRoom.fnGetStartDate),
                                      New SqlParameter("@EndDate", dtpReserveDateRoom.fnGetEndDate))

      dayRoom.Date = dtpReserveDateRoom.fnGetStartDate
      strStatus = ""
      clrUserColor = Color.White
      scheduleList = New AppointmentList()
      If dt.Rows.Count > 0 Then
        For Each dr As DataRow In dt.Rows
          intWork += 1
          intWorkRate = intWork / dt.Rows.Count * 100 '퍼센트율
          If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then
            BackgroundWorker1.ReportProgress(intWorkRate)
          End If

          ' The appointment is created before the status check, and it is added to the list only
          ' if the row passes that check.
          schedule = New Appointment
          schedule.Tag = dr
          If dr.Item("ReserveStatus") = "예약중" Or dr.Item("ReserveStatus") = "요청" Or chkReserveCancelRoom.Checked Then
            If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And CDate(dr.Item("ReserveDate")).ToString("HHmm") <> CDate(dr.Item("ReserveEnd")).ToString("HHmm") Then
              schedule.DateStart = dr.Item("ReserveDate")
              schedule.DateEnd = dr.Item("ReserveEnd")
            Else
              schedule.DateStart = dr.Item("ReserveDate")
              schedule.DateEnd = CDate(dr.Item("ReserveDate")).AddMinutes(Math.Max(30, VARS_RESERVE.VARS_RESERVE_MINUTE_GAP))
            End If
            ' No summary state is derived here. The detail text further down shows the raw
            ' ReserveStatus, so a past 예약중 still reads 예약중.
            If dr.Item("ReserveStatus") = "취소" Then
              strStatus = "취소" & " "
              schedule.ColorTextBrush = New SolidBrush(Color.OrangeRed)
            ElseIf dr.Item("ReserveStatus") = "부도" Then
              strStatus = "부도" & " "
              schedule.ColorTextBrush = New SolidBrush(Color.OrangeRed)
            ElseIf dr.Item("ReserveStatus") = "요청" Then
              If Now < CDate(dr.Item("ReserveDate")) Then
                strStatus = "요청" & " "
              Else
                strStatus = ""
              End If
              schedule.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
            Else
              strStatus = ""
              ' Only future bookings in this branch get image 0. Past ones get no icon unless the
              ' registration check below sets one.
              If Now < CDate(dr.Item("ReserveDate")) Then
                schedule.IconImage = imgReserve.Images.Item(0)
              End If
            End If

            If CDate(Now.AddDays(-1).ToString("yyyy-MM-dd")) < CDate(dr.Item("RegDate")) Then
              schedule.IconImage = imgReserve.Images.Item(1)
            End If

            If dr.Item("MemberName").ToString.Length > 0 Then
              strStatus &= FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))
            Else
              strStatus &= "(모름)"
            End If
            'Caption
            schedule.Subject = strStatus
            schedule.Contents = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & ": " & If(dr.Item("MemberName").ToString.Length > 0, FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName")), "(모름)") & vbCrLf _
                                & VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & ": " & dr.Item("NickName").ToString & vbCrLf _
                                & VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & ": " & RcUserLib.fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF) & vbCrLf _
                                & "──────────────────────" & vbCrLf _
                                & "상태: " & dr.Item("ReserveStatus").ToString & vbCrLf _
                                & "유형: " & dr.Item("ReserveTypeName").ToString & vbCrLf
            If dr.Item("ReserveDate") = dr.Item("ReserveEnd") Then
              schedule.Contents &= "일시: " & CDate(dr.Item("ReserveDate")).ToString($"yyyy-MM-dd {VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT}") & vbCrLf
            Else
              schedule.Contents &= "일시: " & CDate(dr.Item("ReserveDate")).ToString($"yyyy-MM-dd {VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT}") & "~" & CDate(dr.Item("ReserveEnd")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
            End If
            schedule.Contents &= "호실: " & dr.Item("ReserveRoomName").ToString & vbCrLf _
                                  & "인원: " & dr.Item("GuestCount").ToString + "명" & vbCrLf _
                                  & VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & ": " & dr.Item("ReserveUserName").ToString & vbCrLf _
                                  & "별도요청: " & dr.Item("RequestMent").ToString & vbCrLf _
                                  & "예약상품: " & dr.Item("ReserveProduct").ToString & vbCrLf _
                                  & "──────────────────────" & vbCrLf _
                                  & "기타메모: " & dr.Item("EtcMemo").ToString & vbCrLf _
                                  & "접수일자: " & CDate(dr.Item("RegDate")).ToString("yyyy-MM-dd HH:mm")

            ' Bookings with no room name all share the 미지정 header.
            If dr.Item("ReserveRoomName").ToString.Length = 0 Then
              schedule.HeaderText = "미지정"
            Else
              schedule.HeaderText = dr.Item("ReserveRoomName").ToString
            End If

            If dr.Item("ReserveTypeBackColor") = -1 Then
              clrUserColor = Color.Gainsboro
            Else
              clrUserColor = Color.FromArgb(dr.Item("ReserveTypeBackColor"))
            End If
            schedule.ColorBlockBrush = New SolidBrush(clrUserColor)
            schedule.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, clrUserColor.R, clrUserColor.G, clrUserColor.B))

            scheduleList.Add(schedule)
          End If

        Next

      End If

      ' CloseType 0 returns the room closures, and their header comes from ReserveRoomName.
      dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_CLOSE_SELECT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@CloseType", 0),
                                      New SqlParameter("@StartDate", dtpReserveDateRoom.fnGetStartDate),
                                      New SqlParameter("@EndDate", dtpReserveDateRoom.fnGetEndDate))

      If dt.Rows.Count > 0 Then
        clrUserColor = Color.Gainsboro
        For Each dr As DataRow In dt.Rows
          schedule = New Appointment
          schedule.Tag = ""
          schedule.DateStart = dr.Item("CloseTimeStart")
          schedule.DateEnd = dr.Item("CloseTimeEnd")
          schedule.Subject = "예약 불가"
          schedule.IconImage = imgReserve.Images.Item(2)
          schedule.Contents = dr.Item("CloseMemo")
          schedule.HeaderText = dr.Item("ReserveRoomName").ToString
          schedule.ColorTextBrush = New SolidBrush(Color.Silver)
          schedule.ColorBlockBrush = New SolidBrush(clrUserColor)
          schedule.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, clrUserColor.R, clrUserColor.G, clrUserColor.B))

          scheduleList.Add(schedule)

        Next

      End If

      ' Sorted after the closures are appended, as in the user view.
      scheduleList.SortAppointments()
      dayRoom.Appointments = scheduleList

    Catch ex As Exception
      fnErrorReport(Me.Text, ex)
    Finally
      dayRoom.Invalidate()
      Me.Cursor = Cursors.Default

    End Try
  End Sub

  ''' <summary>
  ''' Changing the today date, searching, or refreshing all reload through update_list.
  ''' </summary>
  Private Sub dtpReserveDateToday_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveDateToday.DateValueChanged
    update_list()
  End Sub
  Private Sub btnSearchKeywordToday_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordToday.Click
    update_list()
  End Sub

  Private Sub btnReserveRefresh3_Click(sender As Object, e As EventArgs) Handles btnReserveRefreshToday.Click
    update_list()
  End Sub

  Private Sub btnMemberPopupToday_Click(sender As Object, e As EventArgs) Handles btnMemberPopupToday.Click
    ' Opens the member popup for whichever member key was last stored in intMemberKey.
    FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

  End Sub

  Private Sub btnReserveStatusToday_Click(sender As Object, e As EventArgs) Handles btnReserveStatusToday.Click
    FUNC_RESERVE.fnMemberReserveStatus(Me.ParentForm, intMemberKey)

  End Sub

  Private Sub lvReserveTodaySum_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveTodaySum.DoubleClick
    ' Nothing happens unless a time row is selected and intReserveTime holds an hour. The value -1
    ' means no hour was set.
    If intReserveTime = -1 Or lvReserveTodaySum.SelectedItems.Count = 0 Then

    Else
      Try
        ' Builds the start time from the date of the today picker and intReserveTime as the hour.
        ' For example, an hour of 14 gives that date at 14:00:00 in yyyy-MM-dd HH:mm:ss form.
        Dim strDate As String = New DateTime(CDate(dtpReserveDateToday.fnGetStartDate).Year, CDate(dtpReserveDateToday.fnGetStartDate).Month, CDate(dtpReserveDateToday.fnGetStartDate).Day, intReserveTime, 0, 0).ToString("yyyy-MM-dd HH:mm:ss")
        Dim frmMemberReserveAddMemberDiv As New frmMemberReserveAddMemberDiv
        Dim dig As DialogResult = frmMemberReserveAddMemberDiv.ShowDialog()

        ' The dialog's result chooses the path. OK adds a booking for an existing member, and Yes
        ' adds one for a new non-member. Any other result closes without adding anything.
        If dig = Windows.Forms.DialogResult.OK Then
          '기존회원 예약
          sbMemberReserveAdd(strDate, "", "")

        ElseIf dig = Windows.Forms.DialogResult.Yes Then
          '비회원 예약
          sbNewMemberReserveAdd(strDate, "", "")

        End If

      Catch ex As Exception
        ' Errors from the dialog or the booking calls are reported, and the list is not reloaded.
        fnErrorReport(Me.Text, ex)

      End Try
    End If
  End Sub

End Class
