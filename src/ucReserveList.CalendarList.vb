' Builds the reservation calendar view from one stored-procedure query. Each returned row that
' passes the status filter becomes an appointment with a time span, status text, icon, a subject
' chosen by the configured view mode, a multi-line detail text and colours taken from its
' reservation type. The method reports progress through BackgroundWorker1 while it walks the rows,
' so it is written to run on that worker. The finished list replaces the calendar's appointments,
' and the calendar is repainted even when an error occurs.
Imports System.Data.SqlClient

Partial Public Class ucReserveList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Loads the reservations for the selected date range and filters, then rebuilds every calendar
    ''' appointment from scratch.
    ''' </summary>
    Private Sub UpdateList_Calendar()
        Dim strSubject, strStatus As String
        Dim appointments As RiverSchedule.Data.AppointmentList
        Dim appointment As RiverSchedule.Data.Appointment
        Dim colorBlock As Color

        Try
            Me.Cursor = Cursors.WaitCursor

            ' ReserveStatus is passed empty, so status filtering is done per row below rather than
            ' by the query; the result is kept in the shared dt field.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT", New SqlParameter() {
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                New SqlParameter("@ReserveStatus", ""),
                New SqlParameter("@ReserveTypeKey", cboReserveTypeCalendar.fnGetSelectedKey()),
                New SqlParameter("@ReserveRoomKey", cboReserveRoomNameCalendar.fnGetSelectedKey()),
                New SqlParameter("@ReserveUserName", RiverControl.RcCode.fnGetComboTextValue(cboReserveUserNameCalendar)),
                New SqlParameter("@StartDate", dtpReserveDate.fnGetStartDate()),
                New SqlParameter("@EndDate", dtpReserveDate.fnGetEndDate()),
                New SqlParameter("@SearchKeyword", txtReserveKeywordCalendar.Text)})

            ' Moves the calendar to the first day of the chosen range so the loaded appointments
            ' fall inside the visible period.
            UcCalendar1.setDate = dtpReserveDate.fnGetStartDate()

            strSubject = ""
            strStatus = ""
            appointments = New RiverSchedule.Data.AppointmentList
            colorBlock = Color.White

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' Reports only when the floored percentage differs from the bar, or on the
                    ' last row, to avoid flooding the UI thread. With 200 rows, the third row
                    ' gives 1.5, which floors to 1, so nothing is sent if the bar already shows 1.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    ' Only "예약중" and "요청" rows are shown unless the cancel checkbox is ticked,
                    ' which admits every row, including the "취소" and "부도" branches below.
                    If row("ReserveStatus") = "예약중" Or row("ReserveStatus") = "요청" Or chkReserveCancelCalendar.Checked Then
                        appointment = New RiverSchedule.Data.Appointment
                        appointment.Tag = row

                        ' A reservation with no usable end (end equal to or before start) is drawn
                        ' as one hour long. A 10:00 start with a 10:00 end becomes 10:00 to 11:00.
                        ' This affects only the block, not the time shown in Contents.
                        If row("ReserveDate") >= row("ReserveEnd") Then
                            appointment.DateStart = CDate(row("ReserveDate"))
                            appointment.DateEnd = CDate(row("ReserveDate")).AddHours(1)
                        Else
                            appointment.DateStart = CDate(row("ReserveDate"))
                            appointment.DateEnd = CDate(row("ReserveEnd"))
                        End If

                        ' Each branch assigns strSubject, so a prefix never carries over from the
                        ' previous row.
                        If row("ReserveStatus") = "취소" Then
                            strSubject = "취소 "
                            strStatus = "취소"
                            appointment.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                        ElseIf row("ReserveStatus") = "부도" Then
                            strSubject = "부도 "
                            strStatus = "부도"
                            appointment.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                        ElseIf row("ReserveStatus") = "요청" Then
                            ' A request whose start time has passed keeps its blue text but loses
                            ' the prefix and is labelled "완료".
                            If Now < CDate(row("ReserveDate")) Then
                                strSubject = "요청 "
                                strStatus = "요청"
                            Else
                                strSubject = ""
                                strStatus = "완료"
                            End If
                            appointment.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                        Else
                            strSubject = ""
                            If Now < CDate(row("ReserveDate")) Then
                                strStatus = "예약중"
                                appointment.IconImage = imgReserve.Images(0)
                            Else
                                strStatus = "완료"
                            End If
                        End If

                        ' Rows registered after midnight at the start of yesterday get the second
                        ' icon, which replaces the one set for future reservations.
                        If CDate(Now.AddDays(-1).ToString("yyyy-MM-dd")) < CDate(row("RegDate")) Then
                            appointment.IconImage = imgReserve.Images(1)
                        End If

                        If row("MemberName").ToString().Length > 0 Then
                            strSubject &= FUNC_MEMBER.fnGetName(CInt(row("MemberKey")), CStr(row("MemberName")))
                        Else
                            strSubject &= "(모름)"
                        End If

                        ' Modes 1 to 7 prefix the start time. Mode 7 drops strSubject, so the
                        ' status prefix and member name are not shown. Values outside 0 to 7 leave
                        ' Subject unset.
                        Select Case VARS_RESERVE.VARS_RESERVE_CALENDAR_VIEW
                            Case 0
                                appointment.Subject = strSubject
                            Case 1
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & strSubject
                            Case 2
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & strSubject & " " & row("ReserveTypeName").ToString()
                            Case 3
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & strSubject & " " & row("GuestCount").ToString() & "명"
                            Case 4
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & strSubject & " " & row("ReserveUserName").ToString()
                            Case 5
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & strSubject & " " & row("ReserveRoomName").ToString()
                            Case 6
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & strSubject & " " & row("NickName").ToString()
                            Case 7
                                appointment.Subject = CDate(row("ReserveDate")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & row("NickName").ToString() & " " & row("ReserveTypeName").ToString()
                        End Select

                        ' Detail text for the appointment; the member name uses the same fallback
                        ' as the subject, and the mobile number is masked according to the menu
                        ' setting.
                        appointment.Contents = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & ": " & If(row("MemberName").ToString().Length > 0, FUNC_MEMBER.fnGetName(CInt(row("MemberKey")), CStr(row("MemberName"))), "(모름)") & vbCrLf &
                            VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & ": " & row("NickName").ToString() & vbCrLf &
                            VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & ": " & RiverControl.RcUserLib.fnFormatPhoneNumber(row("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF) & vbCrLf &
                            "──────────────────────" & vbCrLf &
                            "상태: " & strStatus & vbCrLf &
                            "유형: " & row("ReserveTypeName").ToString() & vbCrLf

                        ' Equal start and end print a single time. Otherwise only the end's time
                        ' is appended, so a range that crosses midnight shows no end date.
                        If row("ReserveDate") = row("ReserveEnd") Then
                            appointment.Contents &= "일시: " & CDate(row("ReserveDate")).ToString(String.Format("yyyy-MM-dd {0}", VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)) & vbCrLf
                        Else
                            appointment.Contents &= "일시: " & CDate(row("ReserveDate")).ToString(String.Format("yyyy-MM-dd {0}", VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)) & "~" & CDate(row("ReserveEnd")).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        End If

                        appointment.Contents &= "호실: " & row("ReserveRoomName").ToString() & vbCrLf &
                            "인원: " & row("GuestCount").ToString() & "명" & vbCrLf &
                            VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & ": " & row("ReserveUserName").ToString() & vbCrLf &
                            "별도요청: " & row("RequestMent").ToString() & vbCrLf &
                            "예약상품: " & row("ReserveProduct").ToString() & vbCrLf &
                            "──────────────────────" & vbCrLf &
                            "기타메모: " & row("EtcMemo").ToString() & vbCrLf &
                            "접수일자: " & CDate(row("RegDate")).ToString("yyyy-MM-dd HH:mm")

                        ' -1 marks a type without a colour and gets a neutral grey; other values
                        ' are read as packed ARGB integers.
                        If row("ReserveTypeBackColor") = -1 Then
                            colorBlock = Color.Gainsboro
                        Else
                            colorBlock = Color.FromArgb(CInt(row("ReserveTypeBackColor")))
                        End If

                        appointment.ColorBlockBrush = New SolidBrush(colorBlock)
                        ' The light brush uses alpha 32 of 255, about 12.5 percent opacity, for a
                        ' faint tint of the same colour.
                        appointment.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, colorBlock.R, colorBlock.G, colorBlock.B))

                        appointments.Add(appointment)
                    End If
                Next

                ' Sorting runs only when rows exist; an empty list needs no ordering.
                appointments.SortAppointments()
            End If

            ' Assigned even when empty, so appointments from the previous search are cleared.
            UcCalendar1.getCalendar.Appointments = appointments
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' Runs after errors too, so the calendar repaints and the wait cursor is always
            ' restored.
            UcCalendar1.getCalendar.Invalidate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
