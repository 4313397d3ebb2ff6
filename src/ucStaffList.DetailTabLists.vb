' Fills five staff detail tabs for the login key in intLoginKey, using stored procedures on
' DBCONN.SV_MAIN: attendance, leave, pay history, salary settings and personnel documents. Each
' UpdateList method does nothing until FORM_LOAD_COMPLETE_TF is True. It then shows the wait
' cursor, loads rows into the shared dtData field and rebuilds its list view between BeginUpdate
' and EndUpdate; four of the five also write counts to a status control. dtData is overwritten by
' whichever method ran last, so code that reads it must run right after the matching call. Errors
' go to FUNC_COMMON.fnErrorReport with the control's Text, and Finally restores the default
' cursor.
Imports RiverControl
Imports RiverSchedule.Data

Partial Class ucStaffList
    Inherits uc00UserControl

#Region "VARS"
#End Region

#Region "근태현황"
    ''' <summary>
    ''' Loads attendance rows for the range in dtpAttendDate and shows them in one of two ways,
    ''' chosen by rsAttendView.Checked: as rows in lvStaffAttend or as one-hour appointments in
    ''' calStaffAttend. The same Checked test decides what gets prepared, filled, summarised and
    ''' finished, so the two paths never mix within one call.
    ''' </summary>
    Private Sub UpdateList_Staff_Attend()
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Cursor = Cursors.WaitCursor

                ' Both date bounds come from the same picker, so the query range and the
                ' calendar's starting date always match.
                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_ATTEND_SELECT", {
                                                DBCONN.fnSetParam("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                DBCONN.fnSetParam("@LoginKey", intLoginKey),
                                                DBCONN.fnSetParam("@StartDate", dtpAttendDate.fnGetStartDate),
                                                DBCONN.fnSetParam("@EndDate", dtpAttendDate.fnGetEndDate)})


                ' BeginUpdate is called only in list mode, and the Finally block calls EndUpdate
                ' under the same condition, so the calls stay paired.
                If rsAttendView.Checked = True Then
                    lvStaffAttend.BeginUpdate()
                    lvStaffAttend.Items.Clear()
                Else
                    ' Moves the calendar to the start of the queried range before its appointments
                    ' are replaced at the end of the method.
                    calStaffAttend.setDate = dtpAttendDate.fnGetStartDate
                End If

                ' In calendar mode, appointments are collected here first and attached to the
                ' calendar in one assignment after the loop.
                Dim scheduleList As New RiverSchedule.Data.AppointmentList()
                ' These counters count rows by AttendType 0 and 1 whatever their late or early
                ' flag, and they feed only the list-mode status text.
                Dim cntIn As Integer = 0
                Dim cntOut As Integer = 0
                Dim tp As Single = 0

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows

                        If rsAttendView.Checked = True Then
                            With lvStaffAttend.Items.Add("", 0)
                                ' Must be False, or the per-cell ForeColor and BackColor set below
                                ' would be ignored in favour of the item's own style.
                                .UseItemStyleForSubItems = False
                                ' The item's Tag holds an RcCode built from the source DataRow.
                                .Tag = New RiverControl.RcCode("", dr)

                                ' The first column shows only the day of the month, for example 14
                                ' for a row dated on the 14th at 08:52, with the time in the next
                                ' column.
                                .Text = CDate(dr.Item("AttendDate")).Day.ToString
                                .SubItems.Add(CDate(dr.Item("AttendDate")).ToString("HH:mm"))

                                ' Every branch adds exactly two cells, a type label and a late or
                                ' early label or a blank, so the later columns stay aligned for
                                ' any AttendType value.
                                Select Case CInt(dr.Item("AttendType"))
                                    Case 0
                                        .SubItems.Add("출근").ForeColor = Color.DodgerBlue
                                        ' For a clock-in row the LateEarlyTF flag marks lateness;
                                        ' for a clock-out row (Case 1) the same column marks
                                        ' leaving early.
                                        If CBool(dr.Item("LateEarlyTF")) = True Then .SubItems.Add("지각").ForeColor = Color.OrangeRed Else .SubItems.Add("")
                                        .ImageIndex = 8
                                        cntIn = cntIn + 1
                                    Case 1
                                        .SubItems.Add("퇴근").ForeColor = Color.OrangeRed
                                        If CBool(dr.Item("LateEarlyTF")) = True Then .SubItems.Add("조퇴").ForeColor = Color.OrangeRed Else .SubItems.Add("")
                                        .ImageIndex = 7
                                        cntOut = cntOut + 1
                                    ' Unknown types get two empty cells and keep the default image
                                    ' index.
                                    Case Else
                                        .SubItems.Add("")
                                        .SubItems.Add("")
                                End Select

                                .SubItems.Add(dr.Item("AttendResult").ToString).ForeColor = Color.OrangeRed

                                ' Rounds the temperature to one decimal by scaling by 10 and
                                ' converting to an integer: 36.56 becomes 365.6, then 366, then
                                ' 36.6. CInt uses banker's rounding, so exact .5 steps round to
                                ' even.
                                tp = CSng(CInt(dr.Item("BodyTemp") * 10) / 10)
                                ' A zero reading, including any value that rounds to 0.0, shows as
                                ' an empty cell instead of a temperature.
                                If tp = 0 Then
                                    .SubItems.Add("")
                                ElseIf tp < 37.5 Then
                                    ' The "00.0℃" format pads to two integer digits, so 36.6 shows
                                    ' as 36.6℃ and 9.5 as 09.5℃; readings of 37.5 and above go to
                                    ' the orange-red branch below.
                                    .SubItems.Add(tp.ToString("00.0℃")).ForeColor = Color.MediumSeaGreen
                                Else
                                    .SubItems.Add(tp.ToString("00.0℃")).ForeColor = Color.OrangeRed
                                End If

                                ' Both branches add four cells, so the column count per row is the
                                ' same whatever the Covid19CheckTF value.
                                If CBool(dr.Item("Covid19CheckTF")) = True Then
                                    .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                                    ' For each of Ask1 to Ask3, True shows a circle in orange-red
                                    ' and False shows a cross in green.
                                    If CBool(dr.Item("Ask1")) = True Then .SubItems.Add("○").ForeColor = Color.OrangeRed Else .SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                                    If CBool(dr.Item("Ask2")) = True Then .SubItems.Add("○").ForeColor = Color.OrangeRed Else .SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                                    If CBool(dr.Item("Ask3")) = True Then .SubItems.Add("○").ForeColor = Color.OrangeRed Else .SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                                Else
                                    ' With Covid19CheckTF False, only this first cell gets a mark;
                                    ' the three question cells stay blank on a WhiteSmoke
                                    ' background.
                                    .SubItems.Add("×").ForeColor = Color.OrangeRed
                                    .SubItems.Add("").BackColor = Color.WhiteSmoke
                                    .SubItems.Add("").BackColor = Color.WhiteSmoke
                                    .SubItems.Add("").BackColor = Color.WhiteSmoke
                                End If

                            End With
                        Else
                            ' Each appointment keeps its DataRow in Tag, mirroring the list mode's
                            ' item tags.
                            Dim apptToSchedule As New RiverSchedule.Data.Appointment()
                            apptToSchedule.Tag = dr
                            apptToSchedule.DateStart = CDate(dr.Item("AttendDate"))
                            ' The entry is given a fixed one-hour block from the recorded time,
                            ' since a row has a single timestamp.
                            apptToSchedule.DateEnd = CDate(dr.Item("AttendDate")).AddHours(1)
                            ' The subject is the HH:mm time plus a label. Type 0 uses blue and
                            ' type 1 orange-red, and the LateEarlyTF flag swaps in the late or
                            ' early-leave label. Rows with any other AttendType are still added,
                            ' but with no subject or brushes set here.
                            Select Case CInt(dr.Item("AttendType"))
                                Case 0
                                    If CBool(dr.Item("LateEarlyTF")) = True Then
                                        apptToSchedule.Subject = CDate(dr.Item("AttendDate")).ToString("HH:mm") & " 지각"
                                    Else
                                        apptToSchedule.Subject = CDate(dr.Item("AttendDate")).ToString("HH:mm") & " 출근"
                                    End If
                                    apptToSchedule.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                                    apptToSchedule.ColorBlockBrush = New SolidBrush(Color.DodgerBlue)
                                    apptToSchedule.ColorBlockBrushLight = New SolidBrush(Color.White)
                                Case 1
                                    If CBool(dr.Item("LateEarlyTF")) = True Then
                                        apptToSchedule.Subject = CDate(dr.Item("AttendDate")).ToString("HH:mm") & " 조퇴"
                                    Else
                                        apptToSchedule.Subject = CDate(dr.Item("AttendDate")).ToString("HH:mm") & " 퇴근"
                                    End If
                                    apptToSchedule.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                                    apptToSchedule.ColorBlockBrush = New SolidBrush(Color.OrangeRed)
                                    apptToSchedule.ColorBlockBrushLight = New SolidBrush(Color.White)
                            End Select
                            scheduleList.Add(apptToSchedule)
                        End If
                    Next
                End If

                ' Only list mode writes the status control; it shows the total row count and the
                ' clock-in and clock-out counts.
                If rsAttendView.Checked = True Then
                    stStaffAttend.fnClear()
                    stStaffAttend.fnSetText1(CStr(dtData.Rows.Count) & "건")
                    stStaffAttend.fnSetText2("출근 " & RcUserLib.fnFormatComma(cntIn.ToString) & "건")
                    stStaffAttend.fnSetText3("퇴근 " & RcUserLib.fnFormatComma(cntOut.ToString) & "건")
                Else
                    ' Sorted before assignment; the calendar is then redrawn in Finally via
                    ' Invalidate.
                    scheduleList.SortAppointments()
                    calStaffAttend.getCalendar.Appointments = scheduleList
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                If rsAttendView.Checked = True Then
                    lvStaffAttend.EndUpdate()
                Else
                    calStaffAttend.getCalendar.Invalidate()
                End If
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "휴가현황"
    ''' <summary>
    ''' Loads leave records for the range in dtpStaffHoliday into lvStaffHoliday and totals the days
    ''' of approved requests.
    ''' </summary>
    Private Sub UpdateList_Staff_Holiday()
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Cursor = Cursors.WaitCursor

                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_SELECT", {
                                                DBCONN.fnSetParam("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                DBCONN.fnSetParam("@LoginKey", intLoginKey),
                                                DBCONN.fnSetParam("@StartDate", dtpStaffHoliday.fnGetStartDate),
                                                DBCONN.fnSetParam("@EndDate", dtpStaffHoliday.fnGetEndDate)})

                lvStaffHoliday.BeginUpdate()
                lvStaffHoliday.Items.Clear()

                ' This is a Single, so half days add up: two approved rows with UseDays 1 and 0.5
                ' give "사용 1.5일".
                Dim cntUse As Single = 0
                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows
                        With lvStaffHoliday.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = New RiverControl.RcCode("", dr)

                            ' HolidayDiv values 1 to 8 map to leave-kind labels; any other value
                            ' leaves the first column empty.
                            Select Case CInt(dr.Item("HolidayDiv"))
                                Case 1 : .Text = "연차"
                                Case 2 : .Text = "월차"
                                Case 3 : .Text = "경조"
                                Case 4 : .Text = "공가"
                                Case 5 : .Text = "병가"
                                Case 6 : .Text = "포상"
                                Case 7 : .Text = "특별"
                                Case 8 : .Text = "기타"
                            End Select

                            ' The four known status strings get their own colours; any other
                            ' status text is shown as stored, in the default colour.
                            Select Case dr.Item("HolidayStatus").ToString
                                Case "신청" : .SubItems.Add("신청").ForeColor = Color.DodgerBlue
                                ' Only the approved status adds UseDays to the total; requested,
                                ' rejected and cancelled rows are listed but not counted.
                                Case "승인" : .SubItems.Add("승인").ForeColor = Color.MediumSeaGreen : cntUse = cntUse + dr.Item("UseDays")
                                Case "반려" : .SubItems.Add("반려").ForeColor = Color.OrangeRed
                                Case "취소" : .SubItems.Add("취소").ForeColor = Color.Silver
                                Case Else
                                    .SubItems.Add(dr.Item("HolidayStatus").ToString)
                            End Select

                            .SubItems.Add(RcUserLib.fnFormatDate(dr.Item("StartDate")))
                            .SubItems.Add(RcUserLib.fnFormatDate(dr.Item("EndDate")))
                            ' The raw UseDays value is shown as stored, unlike the dates, which go
                            ' through fnFormatDate.
                            .SubItems.Add(dr.Item("UseDays").ToString)
                            .SubItems.Add(dr.Item("UseReason").ToString)
                            .SubItems.Add(dr.Item("EmergencyCall").ToString)
                            .SubItems.Add(dr.Item("EtcMemo").ToString)

                            .SubItems.Add(RcUserLib.fnFormatDate(dr.Item("ApplyDate")))
                        End With
                    Next
                End If

                stStaffHoliday.fnClear()
                stStaffHoliday.fnSetText1(CStr(dtData.Rows.Count) & "건")
                ' cntUse.ToString prints a whole total without decimals, for example 3 rather than
                ' 3.0.
                stStaffHoliday.fnSetText2("사용 " & cntUse.ToString & "일")
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                lvStaffHoliday.EndUpdate()
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "급여내역"
    ''' <summary>
    ''' Loads pay records for the range in dtpStaffPay into lvStaffPay; unlike the other tabs, it
    ''' writes no status summary.
    ''' </summary>
    Private Sub UpdateList_Staff_Pay()
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Cursor = Cursors.WaitCursor

                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_SELECT", {
                                                DBCONN.fnSetParam("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                DBCONN.fnSetParam("@LoginKey", intLoginKey),
                                                DBCONN.fnSetParam("@StartDate", dtpStaffPay.fnGetStartDate),
                                                DBCONN.fnSetParam("@EndDate", dtpStaffPay.fnGetEndDate)})

                lvStaffPay.BeginUpdate()
                lvStaffPay.Items.Clear()

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows
                        With lvStaffPay.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = New RiverControl.RcCode("", dr)

                            .Text = RcUserLib.fnFormatDate(dr.Item("PayDate"))
                            .SubItems.Add(dr.Item("PayYearMonth").ToString)
                            ' Each amount is converted with CStr and then passed to fnFormatComma;
                            ' a DBNull in these columns would make CStr throw, and the error would
                            ' be reported by the Catch block.
                            .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("SalaryBase"))))
                            .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("SalaryAllowance"))))
                            .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("SalaryDeduction"))))
                            .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("SalaryRealPay"))))
                            .SubItems.Add(dr.Item("EtcMemo").ToString)
                        End With
                    Next
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                lvStaffPay.EndUpdate()
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "급여설정"
    ''' <summary>
    ''' Loads salary settings into lvStaffSalary; the query takes no date range, so every setting
    ''' for the login key is returned.
    ''' </summary>
    Private Sub UpdateList_Staff_Salary()
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Cursor = Cursors.WaitCursor

                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SALARY_SELECT", {
                                                DBCONN.fnSetParam("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                DBCONN.fnSetParam("@LoginKey", intLoginKey)})

                lvStaffSalary.BeginUpdate()
                lvStaffSalary.Items.Clear()

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows
                        With lvStaffSalary.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = New RiverControl.RcCode("", dr)

                            ' The first column joins the start and end dates with "~" into one
                            ' period string.
                            .Text = RcUserLib.fnFormatDate(dr.Item("StartDate")) & "~" & RcUserLib.fnFormatDate(dr.Item("EndDate"))
                            ' SalaryType values 1 to 5 get fixed labels; anything else falls back
                            ' to an orange-red catch-all label.
                            Select Case CInt(dr.Item("SalaryType"))
                                Case 1 : .SubItems.Add("시급")
                                Case 2 : .SubItems.Add("일급")
                                Case 3 : .SubItems.Add("주급")
                                Case 4 : .SubItems.Add("월급")
                                Case 5 : .SubItems.Add("연봉")
                                Case Else
                                    .SubItems.Add("기타").ForeColor = Color.OrangeRed
                            End Select
                            .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("SalaryBase"))))
                            .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("SalaryPrice"))))
                            .SubItems.Add(dr.Item("SalaryDay").ToString)
                            .SubItems.Add(dr.Item("SalaryMethod").ToString)
                            .SubItems.Add(dr.Item("EtcMemo").ToString)
                        End With
                    Next
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                lvStaffSalary.EndUpdate()
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "인사문서"
    ''' <summary>
    ''' Loads personnel documents that match the keyword in txtMemberFileKeyword into
    ''' lvMemberInfoFile and sums their sizes for the status control.
    ''' </summary>
    Private Sub UpdateList_Staff_File()
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Cursor = Cursors.WaitCursor

                ' The keyword box's text is passed as is, including an empty string, and any
                ' matching is done by the stored procedure.
                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_FILE_SELECT", {
                                                DBCONN.fnSetParam("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                DBCONN.fnSetParam("@LoginKey", intLoginKey),
                                                DBCONN.fnSetParam("@SearchKeyword", txtMemberFileKeyword.Text)})

                lvMemberInfoFile.BeginUpdate()
                lvMemberInfoFile.Items.Clear()

                ' Running total of DocFileSize over all listed rows, used only for the status
                ' text.
                Dim size As Integer = 0
                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows
                        With lvMemberInfoFile.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = New RiverControl.RcCode("", dr)

                            .Text = dr.Item("DocTitle").ToString
                            .SubItems.Add(dr.Item("DocFileName").ToString)
                            ' Sizes below 10240 are shown as the raw number without a unit; larger
                            ' sizes are divided by 1024 and get a KB suffix. For example, 5000
                            ' stays 5000, while 20480 becomes 20 and then 20KB. The comparison and
                            ' division are late bound on the row's Object value.
                            If dr.Item("DocFileSize") < 10240 Then
                                .SubItems.Add(RcUserLib.fnFormatComma(dr.Item("DocFileSize").ToString))
                            Else
                                ' The division yields a Double, so sizes that are not multiples of
                                ' 1024 carry a fractional part into CStr; 15000 gives 14.6484375
                                ' before formatting.
                                .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr.Item("DocFileSize") / 1024)) & "KB")
                            End If
                            .SubItems.Add(dr.Item("EtcMemo").ToString)
                            .SubItems.Add(RcUserLib.fnFormatDate(CDate(dr.Item("RegDate"))))
                            ' Added after the cells are built, so a row that throws while being
                            ' displayed is not counted.
                            size = size + dr.Item("DocFileSize")
                        End With
                    Next
                End If

                stMemberInfoFile.fnClear()
                stMemberInfoFile.fnSetText1(CStr(dtData.Rows.Count) & "건")
                ' The total uses the same threshold as the per-row cells: 8000 bytes in total
                ' shows as "용량 8000", while 30720 shows as 30KB after formatting.
                If size < 10240 Then
                    stMemberInfoFile.fnSetText2("용량 " & CStr(size))
                Else
                    stMemberInfoFile.fnSetText2("용량 " & RcUserLib.fnFormatComma(CStr(size / 1024)) & "KB")
                End If
                ' The third status text is the fixed number 10240 with a KB suffix, independent of
                ' the loaded rows.
                stMemberInfoFile.fnSetText3("최대 " & RcUserLib.fnFormatComma(CStr(10240)) & "KB")
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                lvMemberInfoFile.EndUpdate()
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region
End Class
