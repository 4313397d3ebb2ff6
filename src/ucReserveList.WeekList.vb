' Builds the week view of reservations for the seven days starting at the date picker's start
' date. Qualifying reservation rows become appointments with a subject, multi-line contents, an
' icon and colours. Closed periods are then added as grey "예약 불가" blocks. Both kinds go into one
' list, which is sorted and handed to the week control. Progress goes through BackgroundWorker1
' using the intWork and intWorkRate counters, which live outside this method, and the cursor and
' repaint are handled in Finally even when an error is reported.
Imports RiverSchedule.DayScheduleControlDisplayMode

Partial Public Class ucReserveList
    Inherits RenriLia.uc00UserControl

#Region "목록 갱신"
    Private Sub UpdateList_Week()
        Dim UserInfo As String = ""
        Dim StatusInfo As String = ""
        Dim clrColor As System.Drawing.Color = Color.White

        ' One list collects both reservation and closed-period appointments, and it replaces the
        ' control's appointments only once both queries have succeeded.
        Dim appts As New RiverSchedule.Data.AppointmentList
        Dim appt As RiverSchedule.Data.Appointment

        Try
            Me.Cursor = Cursors.WaitCursor

            '예약
            Dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ShopKey", VARS_SHOP_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@ReserveTypeKey", cboReserveTypeWeek.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@ReserveStatus", ""),
                                            New SqlClient.SqlParameter("@ReserveUserName", RiverControl.RcCode.fnGetComboTextValue(cboReserveUserNameWeek)),
                                            New SqlClient.SqlParameter("@ReserveRoomKey", cboReserveRoomNameWeek.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@StartDate", dtpWeekDate.fnGetStartDate),
                                            New SqlClient.SqlParameter("@EndDate", CDate(dtpWeekDate.fnGetStartDate).AddDays(6)))

            ' The control's date is set to the same start date as the query range, so the
            ' displayed week and the fetched rows cover the same seven days.
            dayWeek.Date = CDate(dtpWeekDate.fnGetStartDate)

                Dim r As DataRow

                For Each r In Dt.Rows
                    intWork += 1
                    ' The rate is the share of rows processed so far; for example, the 3rd of 8
                    ' rows gives 3 / 8 * 100 = 37.5.
                    intWorkRate = intWork / Dt.Rows.Count * 100
                    ' A report is sent only when the floored rate differs from the bar's current
                    ' value, or on the last row, so consecutive rows that leave the bar unchanged
                    ' do not each raise a report.
                    If intWork = Dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Only 예약중 and 요청 rows are shown unless the cancel checkbox is ticked, in
                    ' which case every row, including 취소 and 부도, becomes an appointment.
                    If r("ReserveStatus") = "예약중" Or r("ReserveStatus") = "요청" Or chkReserveCancelWeek.Checked Then
                        appt = New RiverSchedule.Data.Appointment
                        appt.Tag = r

                        ' The stored end time is used only when the option is on and the end's
                        ' hour and minute differ from the start's. Otherwise the block gets a
                        ' default length of the larger of 30 and the minute gap; for example, a
                        ' gap of 20 gives 30 minutes and a gap of 60 gives 60.
                        If VARS_RESERVE_END_TIME_TF And CDate(r("ReserveDate")).ToString("HHmm") <> CDate(r("ReserveEnd")).ToString("HHmm") Then
                            appt.DateStart = r("ReserveDate")
                            appt.DateEnd = r("ReserveEnd")
                        Else
                            appt.DateStart = r("ReserveDate")
                            appt.DateEnd = CDate(r("ReserveDate")).AddMinutes(Math.Max(30, VARS_RESERVE_MINUTE_GAP))
                        End If

                        ' Cancelled and no-show rows prefix the subject with their status and draw
                        ' orange-red text.
                        If r("ReserveStatus") = "취소" Then
                            UserInfo = "취소 "
                            StatusInfo = "취소"
                            appt.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                        ElseIf r("ReserveStatus") = "부도" Then
                            UserInfo = "부도 "
                            StatusInfo = "부도"
                            appt.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                        ElseIf r("ReserveStatus") = "요청" Then
                            ' A request whose start time has already passed is labelled 완료 and
                            ' gets no subject prefix.
                            If Now < CDate(r("ReserveDate")) Then
                                UserInfo = "요청 "
                                StatusInfo = "요청"
                            Else
                                UserInfo = ""
                                StatusInfo = "완료"
                            End If
                            appt.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                        Else
                            UserInfo = ""
                            ' Only upcoming reservations get the reserve icon. Past ones show no
                            ' icon unless the next check assigns one.
                            If Now < CDate(r("ReserveDate")) Then
                                StatusInfo = "예약중"
                                appt.IconImage = imgReserve.Images(0)
                            Else
                                StatusInfo = "완료"
                            End If
                        End If

                        ' Formatting yesterday as a date string and parsing it back gives midnight
                        ' at the start of yesterday. Rows registered after that get icon 1, which
                        ' replaces any icon set above.
                        If CDate(Now.AddDays(-1).ToString("yyyy-MM-dd")) < CDate(r("RegDate")) Then
                            appt.IconImage = imgReserve.Images(1)
                        End If

                        ' An empty member name shows "(모름)".
                        If r("MemberName").ToString.Length > 0 Then
                            UserInfo = UserInfo & fnGetName(r("MemberKey"), r("MemberName"))
                        Else
                            UserInfo = UserInfo & "(모름)"
                        End If

                        appt.Subject = UserInfo
                        ' The member name is worked out again here with the same empty-name
                        ' fallback, because UserInfo may already carry a status prefix.
                        appt.Contents = CUSTOM_NAME_MEMBERNAME & ": " & If(r("MemberName").ToString.Length > 0, fnGetName(r("MemberKey"), r("MemberName")), "(모름)") & vbCrLf &
                                        CUSTOM_NAME_NICKNAME & ": " & r("NickName").ToString & vbCrLf &
                                        CUSTOM_NAME_MOBILE1 & ": " & RiverControl.RcUserLib.fnFormatPhoneNumber(r("Mobile1").ToString, VARS_MOBILE_MASK_INFO_TF) & vbCrLf &
                                        "──────────────────────" & vbCrLf &
                                        "상태: " & StatusInfo & vbCrLf &
                                        "유형: " & r("ReserveTypeName").ToString & vbCrLf

                        ' When start and end are equal, only the start is shown. Otherwise the end
                        ' is appended as a time only, since the date part is taken from the start.
                        If r("ReserveDate") = r("ReserveEnd") Then
                            appt.Contents = appt.Contents &
                                            "일시: " & CDate(r("ReserveDate")).ToString("yyyy-MM-dd " & VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        Else
                            appt.Contents = appt.Contents &
                                                "일시: " & CDate(r("ReserveDate")).ToString("yyyy-MM-dd " & VARS_RESERVE_24HOUR_FORMAT) & "~" & CDate(r("ReserveEnd")).ToString(VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        End If

                        appt.Contents = appt.Contents &
                                        "호실: " & r("ReserveRoomName").ToString & vbCrLf &
                                        "인원: " & r("GuestCount").ToString & "명" & vbCrLf &
                                        CUSTOM_NAME_USERNAME & ": " & r("ReserveUserName").ToString & vbCrLf &
                                        "별도요청: " & r("RequestMent").ToString & vbCrLf &
                                        "예약상품: " & r("ReserveProduct").ToString & vbCrLf &
                                        "──────────────────────" & vbCrLf &
                                        "기타메모: " & r("EtcMemo").ToString & vbCrLf &
                                        "접수일자: " & CDate(r("RegDate")).ToString("yyyy-MM-dd HH:mm")

                        ' A stored back colour of -1 means the type has no colour and falls back
                        ' to Gainsboro. Any other value is read as a packed ARGB integer.
                        If r("ReserveTypeBackColor") = -1 Then
                            clrColor = Color.Gainsboro
                        Else
                            clrColor = System.Drawing.Color.FromArgb(r("ReserveTypeBackColor"))
                        End If
                        appt.ColorBlockBrush = New SolidBrush(clrColor)
                        ' The light brush keeps the same RGB at alpha 32, so it draws as a faint
                        ' tint of the block colour.
                        appt.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, clrColor.R, clrColor.G, clrColor.B))

                        appts.Add(appt)
                    End If
                Next

                '예약 불가
                Dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_CLOSE_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@CloseType", 2),
                                                New SqlClient.SqlParameter("@StartDate", dtpWeekDate.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", CDate(dtpWeekDate.fnGetStartDate).AddDays(6)))

                ' Closed periods of CloseType 2 are fetched over the same seven-day range and all
                ' share the Gainsboro block colour.
                If Dt.Rows.Count > 0 Then
                    clrColor = Color.Gainsboro
                    For Each r In Dt.Rows
                        appt = New RiverSchedule.Data.Appointment
                        ' These blocks carry an empty string as Tag, unlike reservation blocks,
                        ' whose Tag is the source DataRow.
                        appt.Tag = ""
                        appt.DateStart = r("CloseTimeStart")
                        appt.DateEnd = r("CloseTimeEnd")
                        appt.Subject = "예약 불가"
                        appt.IconImage = imgReserve.Images(2)
                        appt.Contents = r("CloseMemo")
                        appt.ColorTextBrush = New SolidBrush(Color.Silver)
                        appt.ColorBlockBrush = New SolidBrush(clrColor)
                        appt.ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, clrColor.R, clrColor.G, clrColor.B))

                        appts.Add(appt)
                    Next
                End If

                ' Sorting is needed because closed periods were appended after all reservations
                ' rather than merged in by time.
                appts.SortAppointments()
                dayWeek.Appointments = appts
        Catch ex As Exception
            ' On failure the error is reported and the control keeps its previous appointments,
            ' because the assignment above is skipped.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Repainting and restoring the cursor happen here so they run whether the queries
            ' succeed or fail.
            dayWeek.Invalidate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
