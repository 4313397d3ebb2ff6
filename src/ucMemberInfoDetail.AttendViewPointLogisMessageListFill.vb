' Fills four member views (attendance, points, deliveries and messages) from data rows, turning
' each row into a coloured ListView line and writing counts to a status strip. Attendance reads
' rows already held in dtAttend and, depending on rsAttendView, draws either a list or one-hour
' appointments on a calendar. The other three each run a stored procedure for intMemberKey and
' store the result in the shared dtData field, so each call replaces the table the previous one
' loaded. Every fill ends its redraw batch in Finally and sends exceptions to
' FUNC_COMMON.fnErrorReport instead of rethrowing. Point, delivery and message fills do nothing
' until FORM_LOAD_COMPLETE_TF is set.
Option Explicit On

Imports System.Data.SqlClient
Imports RiverSchedule.Data

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Renders dtAttend in one of two modes: list mode when rsAttendView is checked, otherwise
    ''' calendar mode. The same checkbox is read again in Finally, so the EndUpdate or Invalidate
    ''' there always matches the mode chosen here.
    ''' </summary>
    Private Sub UpdateList_Member_Attend_View()
        ' The guard sits outside the Try, so an early exit never reaches the Finally block and
        ' never calls EndUpdate without a BeginUpdate.
        If intMemberKey = 0 Then Exit Sub
        Try
            If rsAttendView.Checked Then
                lvMemberInfoAttend.BeginUpdate()
                lvMemberInfoAttend.Items.Clear()
            Else
                ' Calendar mode moves the calendar to the picker's start date before the
                ' appointments are rebuilt below.
                calMemberAttend.setDate = dtpAttendDate.fnGetStartDate
            End If

            Dim objSchedules As New AppointmentList
            Dim objSchedule As Appointment
            ' These in/out counters are only incremented in list mode and only feed the list-mode
            ' status strip.
            Dim intAttendIn As Integer = 0
            Dim intAttendOut As Integer = 0

            ' Reused for every row to hold the body temperature rounded to one decimal.
            Dim tmpTemp As Single = 0

            If dtAttend.Rows.Count > 0 Then
                For Each dr As DataRow In dtAttend.Rows

                    If rsAttendView.Checked Then

                        Dim item As ListViewItem = lvMemberInfoAttend.Items.Add("", 0)
                        item.UseItemStyleForSubItems = False
                        ' The whole DataRow is kept on the item, so handlers can reach every
                        ' column of the selected attendance record.
                        item.Tag = New RiverControl.RcCode(, dr)

                        ' When chkAttendTF is checked, the first column shows only the day of the
                        ' month, such as "7". Otherwise it shows the full yyyy-MM-dd date.
                        If chkAttendTF.Checked Then
                            item.Text = CDate(dr.Item("AttendDate")).Day.ToString
                        Else
                            item.Text = CDate(dr.Item("AttendDate")).ToString("yyyy-MM-dd")
                        End If
                        item.SubItems.Add(RiverControl.RcUserLib.fnFormatWeekday(CDate(dr.Item("AttendDate")))).ForeColor = RiverControl.RcUserLib.fnFormatWeekdayColor(CDate(dr.Item("AttendDate")))
                        item.SubItems.Add(CDate(dr.Item("AttendDate")).ToString("HH:mm"))

                        ' AttendType 0 is counted as in and 1 as out. Any other value still adds a
                        ' blank sub-item, so the later columns stay aligned, but it is counted in
                        ' neither total.
                        Select Case CInt(dr.Item("AttendType"))
                            Case 0
                                item.SubItems.Add(VARS_ATTEND.VARS_ATTEND_IN_NAME).ForeColor = Color.DodgerBlue
                                item.ImageIndex = 0
                                intAttendIn += 1
                            Case 1
                                item.SubItems.Add(VARS_ATTEND.VARS_ATTEND_OUT_NAME).ForeColor = Color.OrangeRed
                                item.ImageIndex = 1
                                intAttendOut += 1
                            Case Else
                                item.SubItems.Add("")
                        End Select
                        item.SubItems.Add(dr.Item("AttendResult").ToString).ForeColor = Color.OrangeRed

                        ' The method code is compared in upper case, so "kiosk" and "KIOSK" get
                        ' the same label. An unrecognised code is shown as-is in silver.
                        Select Case dr.Item("AttendMethod").ToString.ToUpper
                            Case "KIOSK"
                                item.SubItems.Add("PC키오스크").ForeColor = Color.MediumSeaGreen
                            Case "CARD"
                                item.SubItems.Add("PC카드").ForeColor = Color.MediumSeaGreen
                            Case "PC"
                                item.SubItems.Add("PC관리자").ForeColor = Color.OrangeRed
                            Case "ATTEND"
                                item.SubItems.Add("모바일출입앱").ForeColor = Color.MediumSeaGreen
                            Case "MOBILE"
                                item.SubItems.Add("모바일관리자").ForeColor = Color.OrangeRed
                            Case Else
                                item.SubItems.Add(dr.Item("AttendMethod")).ForeColor = Color.Silver
                        End Select

                        ' Both branches add exactly two sub-items (product name and usage, or two
                        ' blanks), which keeps the temperature and check columns in the same
                        ' position on every line.
                        If CInt(dr.Item("PaymentKey")) > 0 Then
                            item.SubItems.Add(dr.Item("ProductName").ToString)

                            ' A usage value is shown only for ProductType 2 (a count, suffixed
                            ' "회") and ProductType 3 (time, suffixed in minutes or hours by
                            ' LimitMinuteTF). Other types get a blank.
                            If dr.Item("UseCount") <> 0 Then
                                If CInt(dr.Item("ProductType")) = 2 Then
                                    item.SubItems.Add(dr.Item("UseCount").ToString & "회")
                                ElseIf CInt(dr.Item("ProductType")) = 3 Then
                                    item.SubItems.Add(dr.Item("UseCount").ToString & IIf(CBool(dr.Item("LimitMinuteTF")), "분", "시간"))
                                Else
                                    item.SubItems.Add("")
                                End If
                            Else
                                item.SubItems.Add("")
                            End If

                        Else
                            item.SubItems.Add("")
                            item.SubItems.Add("")
                        End If

                        ' Rounds to one decimal through an integer: 36.67 becomes 366.7, CInt
                        ' gives 367, and dividing by 10 gives 36.7. CInt rounds halves to even.
                        tmpTemp = CInt(dr.Item("BodyTemp") * 10) / 10

                        ' A rounded value of zero is treated as "not measured" and left blank.
                        ' Below 37.5 is green, and 37.5 or more is orange-red.
                        If tmpTemp = 0 Then
                            item.SubItems.Add("")
                        ElseIf tmpTemp < 37.5 Then
                            item.SubItems.Add(tmpTemp.ToString("00.0℃")).ForeColor = Color.MediumSeaGreen
                        Else
                            item.SubItems.Add(tmpTemp.ToString("00.0℃")).ForeColor = Color.OrangeRed
                        End If

                        ' Both branches add four sub-items, the check mark plus three answers, so
                        ' every line has the same column count. Unchecked rows grey out the three
                        ' answer cells.
                        If CBool(dr.Item("Covid19CheckTF")) Then
                            item.SubItems.Add("○").ForeColor = Color.MediumSeaGreen

                            ' For the Ask columns, a true answer is drawn as an orange-red ○ and a
                            ' false one as a green ×.
                            If CBool(dr.Item("Ask1")) Then
                                item.SubItems.Add("○").ForeColor = Color.OrangeRed
                            Else
                                item.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                            End If
                            If CBool(dr.Item("Ask2")) Then
                                item.SubItems.Add("○").ForeColor = Color.OrangeRed
                            Else
                                item.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                            End If
                            If CBool(dr.Item("Ask3")) Then
                                item.SubItems.Add("○").ForeColor = Color.OrangeRed
                            Else
                                item.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                            End If

                        Else

                            item.SubItems.Add("×").ForeColor = Color.OrangeRed

                            item.SubItems.Add("").BackColor = Color.WhiteSmoke
                            item.SubItems.Add("").BackColor = Color.WhiteSmoke
                            item.SubItems.Add("").BackColor = Color.WhiteSmoke

                        End If

                        item = Nothing

                    Else
                        ' In calendar mode each attendance becomes a one-hour appointment starting
                        ' at AttendDate. The DataRow itself is the Tag, unlike list mode, which
                        ' wraps it in RcCode.
                        objSchedule = New Appointment
                        objSchedule.Tag = dr
                        objSchedule.DateStart = CDate(dr.Item("AttendDate"))
                        objSchedule.DateEnd = CDate(dr.Item("AttendDate")).AddHours(1)
                        ' Only types 0 and 1 get a subject and brushes. Rows of any other type are
                        ' still added, with whatever defaults Appointment has.
                        Select Case CInt(dr.Item("AttendType"))
                            Case 0
                                objSchedule.Subject = CDate(dr.Item("AttendDate")).ToString("HH:mm") & " " & VARS_ATTEND.VARS_ATTEND_IN_NAME
                                objSchedule.ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                                objSchedule.ColorBlockBrush = New SolidBrush(Color.DodgerBlue)
                                objSchedule.ColorBlockBrushLight = New SolidBrush(Color.White)
                            Case 1
                                objSchedule.Subject = CDate(dr.Item("AttendDate")).ToString("HH:mm") & " " & VARS_ATTEND.VARS_ATTEND_OUT_NAME
                                objSchedule.ColorTextBrush = New SolidBrush(Color.OrangeRed)
                                objSchedule.ColorBlockBrush = New SolidBrush(Color.OrangeRed)
                                objSchedule.ColorBlockBrushLight = New SolidBrush(Color.White)
                        End Select

                        objSchedules.Add(objSchedule)
                    End If

                Next
            End If

            ' The list-mode strip shows the total row count, including rows of unknown type, next
            ' to the separate in and out counts. For example, 5 rows with 3 in and 1 out show 5, 3
            ' and 1.
            If rsAttendView.Checked Then
                stMemberInfoAttend.fnClear()
                stMemberInfoAttend.fnSetText1(dtAttend.Rows.Count & "건")
                stMemberInfoAttend.fnSetText2(VARS_ATTEND.VARS_ATTEND_IN_NAME & " " & RiverControl.RcUserLib.fnFormatComma(intAttendIn.ToString) & "건")
                stMemberInfoAttend.fnSetText3(VARS_ATTEND.VARS_ATTEND_OUT_NAME & " " & RiverControl.RcUserLib.fnFormatComma(intAttendOut.ToString) & "건")
            Else
                ' Appointments are sorted before the list is handed to the calendar, and the
                ' calendar is redrawn in Finally.
                objSchedules.SortAppointments()
                calMemberAttend.getCalendar.Appointments = objSchedules
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            If rsAttendView.Checked Then
                lvMemberInfoAttend.EndUpdate()
            Else
                calMemberAttend.getCalendar.Invalidate()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Loads the member's point history and totals additions and deductions separately.
    ''' </summary>
    Private Sub UpdateList_Member_Point()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try

            Me.Cursor = Cursors.WaitCursor

            ' If chkMemberInfoPoint is unchecked, DBNull is sent as @StartDate, so only the end
            ' date is supplied to the procedure.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                             New SqlParameter("@MemberKey", intMemberKey),
                                                                             New SqlParameter("@StartDate", IIf(chkMemberInfoPoint.Checked = True, dtpMemberInfoPoint.fnGetStartDate, DBNull.Value)),
                                                                             New SqlParameter("@EndDate", dtpMemberInfoPoint.fnGetEndDate))

            lvMemberInfoPoint.BeginUpdate()
            lvMemberInfoPoint.Items.Clear()

            Dim intSavedCount As Integer = 0
            Dim longSavedPoint As Long = 0
            Dim intUseCount As Integer = 0
            Dim longUsePoint As Long = 0

            If dtData.Rows.Count > 0 Then
                For Each dr As DataRow In dtData.Rows
                    Dim item As ListViewItem = lvMemberInfoPoint.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Tag = New RiverControl.RcCode(, dr)

                    item.Text = RiverControl.RcUserLib.fnFormatDate(CDate(dr.Item("RegDate")))
                    item.SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(CDate(dr.Item("RegDate")), "HH:mm"))

                    ' The sign of MemberPoint picks the label. Zero is a reset and counted in
                    ' neither total. Positive values add to the saved count and sum. Negative
                    ' values add to the used count with the sign flipped. For example, rows of
                    ' +500, -200 and 0 give saved 1/500, used 1/200 and a total of 3.
                    If CInt(dr.Item("MemberPoint")) = 0 Then
                        item.SubItems.Add("초기화").ForeColor = Color.MediumSeaGreen
                    ElseIf CInt(dr.Item("MemberPoint")) > 0 Then
                        item.SubItems.Add("적립").ForeColor = Color.OrangeRed
                        intSavedCount += 1
                        longSavedPoint += dr.Item("MemberPoint")
                    ElseIf CInt(dr.Item("MemberPoint")) < 0 Then
                        item.SubItems.Add("사용").ForeColor = Color.DodgerBlue
                        intUseCount += 1
                        longUsePoint += dr.Item("MemberPoint") * -1
                    End If

                    item.SubItems.Add(dr.Item("PointDepositTitle").ToString)
                    item.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr.Item("MemberPoint").ToString))

                    ' The balance, expiry length and expiry date are filled only for positive
                    ' entries with a positive ExpireDate. All other rows get three blanks, so the
                    ' memo column stays aligned.
                    If CInt(dr.Item("ExpireDate")) > 0 And CInt(dr.Item("MemberPoint")) > 0 Then
                        item.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr.Item("PointBalance").ToString))
                        item.SubItems.Add(dr.Item("ExpireDate").ToString & "개월")
                        ' The expiry date is RegDate plus ExpireDate months. AddMonths clamps to
                        ' the end of the month, so adding one month to the 31st of a month before
                        ' a 30-day month gives the 30th.
                        item.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(CDate(dr.Item("RegDate")).AddMonths(CInt(dr.Item("ExpireDate")))))

                    Else
                        item.SubItems.Add("")
                        item.SubItems.Add("")
                        item.SubItems.Add("")

                    End If

                    item.SubItems.Add(dr.Item("EtcMemo").ToString)

                    item = Nothing

                Next
            End If

            ' The strip shows the total rows, then the saved count and sum, then the used count
            ' and sum, each passed through fnFormatComma.
            stMemberInfoPoint.fnClear()
            stMemberInfoPoint.fnSetText1(dtData.Rows.Count & "건")
            stMemberInfoPoint.fnSetText2("적립 " & RiverControl.RcUserLib.fnFormatComma(intSavedCount.ToString) & "건")
            stMemberInfoPoint.fnSetText3("합계 " & RiverControl.RcUserLib.fnFormatComma(longSavedPoint.ToString) & "점")
            stMemberInfoPoint.fnSetText4("사용 " & RiverControl.RcUserLib.fnFormatComma(intUseCount.ToString) & "건")
            stMemberInfoPoint.fnSetText5("합계 " & RiverControl.RcUserLib.fnFormatComma(longUsePoint.ToString) & "점")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvMemberInfoPoint.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Loads the member's delivery records into lvMemberInfoLogis. Its flow matches the point fill,
    ''' minus any counters.
    ''' </summary>
    Private Sub UpdateList_Member_Logis()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try

            Me.Cursor = Cursors.WaitCursor

            ' As with points, an unchecked chkMemberInfoLogis sends DBNull as @StartDate and
            ' leaves only the end date set.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_LOGIS_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                             New SqlParameter("@MemberKey", intMemberKey),
                                                                             New SqlParameter("@StartDate", IIf(chkMemberInfoLogis.Checked = True, dtpMemberInfoLogis.fnGetStartDate, DBNull.Value)),
                                                                             New SqlParameter("@EndDate", dtpMemberInfoLogis.fnGetEndDate))

            lvMemberInfoLogis.BeginUpdate()
            lvMemberInfoLogis.Items.Clear()

            If dtData.Rows.Count > 0 Then
                For Each dr As DataRow In dtData.Rows
                    Dim item As ListViewItem = lvMemberInfoLogis.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Tag = New RiverControl.RcCode(, dr)

                    item.Text = RiverControl.RcUserLib.fnFormatDate(CDate(dr.Item("SendDate")))
                    item.SubItems.Add(dr.Item("LogisType").ToString)
                    item.SubItems.Add(dr.Item("LogisName").ToString)
                    item.SubItems.Add(dr.Item("LogisNumber").ToString)
                    item.SubItems.Add(dr.Item("RcvName").ToString)
                    item.SubItems.Add(dr.Item("RcvAddress").ToString)

                    ' Completed deliveries show their completion date and name. Others get two
                    ' blanks, so EtcMemo always lands in the same column.
                    If CBool(dr.Item("DeliveryCompTF")) Then
                        item.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr.Item("DeliveryCompDate")))
                        item.SubItems.Add(dr.Item("DeliveryName").ToString)
                    Else
                        item.SubItems.Add("")
                        item.SubItems.Add("")
                    End If

                    item.SubItems.Add(dr.Item("EtcMemo").ToString)

                    item = Nothing

                Next
            End If

            stMemberInfoLogis.fnClear()
            ' Only the row count is reported for deliveries.
            stMemberInfoLogis.fnSetText1(dtData.Rows.Count & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvMemberInfoLogis.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Loads the member's sent and scheduled messages for one month from the SV_MSG connection and
    ''' counts them by state.
    ''' </summary>
    Private Sub UpdateList_Member_Message()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try

            Me.Cursor = Cursors.WaitCursor

            ' @SendDate is the year and month of the picker's start date (yyyyMM), so the query
            ' covers one month rather than a range. @Keyword is an empty string.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MSG, "CO_SMS..SP_MSG_SEL", New SqlParameter("@ProgramCode", "Vitamin"),
                                                                         New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                         New SqlParameter("@MemberKey", intMemberKey),
                                                                         New SqlParameter("@SendDate", CDate(dtpMemberInfoTalk.fnGetStartDate).ToString("yyyyMM")),
                                                                         New SqlParameter("@Keyword", ""))

            lvMemberInfoTalk.BeginUpdate()
            lvMemberInfoTalk.Items.Clear()

            ' Declared outside the loop but assigned in both branches below, so each row's value
            ' never carries over from the previous row.
            Dim boolReserve As Boolean = False
            Dim intTalkReserve As Integer = 0
            Dim intTalkSending As Integer = 0
            Dim intTalkSuccess As Integer = 0
            Dim intTalkFail As Integer = 0

            If dtData.Rows.Count > 0 Then
                For Each dr As DataRow In dtData.Rows
                    Dim item As ListViewItem = lvMemberInfoTalk.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Tag = New RiverControl.RcCode(, dr)

                    ' A send time later than the current clock marks the row as scheduled. It is
                    ' labelled "예약" and skips the result-code check below.
                    If CDate(dr.Item("SendDate")) > Now Then
                        boolReserve = True
                        item.Text = "예약"
                    Else
                        boolReserve = False
                        item.Text = CDate(dr.Item("SendDate")).ToString("dd일 HH:mm")
                    End If

                    ' Each listed SendDiv adds a channel cell and a type cell. For M and F, a
                    ' non-empty file1 switches the type to the image variant: "MMS" for M and
                    ' "친구톡-이미지" for F.
                    Select Case dr.Item("SendDiv").ToString
                        Case "S"
                            item.SubItems.Add("문자").ForeColor = Color.SteelBlue
                            item.SubItems.Add("SMS")
                        Case "M"
                            item.SubItems.Add("문자").ForeColor = Color.SteelBlue
                            If dr.Item("file1").ToString.Length = 0 Then
                                item.SubItems.Add("LMS")
                            Else
                                item.SubItems.Add("MMS")
                            End If
                        Case "T"
                            item.SubItems.Add("카톡").ForeColor = Color.Gold
                            item.SubItems.Add("알림톡")
                        Case "F"
                            item.SubItems.Add("카톡").ForeColor = Color.Gold
                            If dr.Item("file1").ToString.Length = 0 Then
                                item.SubItems.Add("친구톡-텍스트")
                            Else
                                item.SubItems.Add("친구톡-이미지")
                            End If
                    End Select

                    If boolReserve Then
                        item.SubItems.Add(CDate(dr.Item("SendDate")).ToString("MM-dd HH:mm")).ForeColor = Color.DodgerBlue
                        intTalkReserve += 1
                    Else

                        ' For messages already due, Result "-1" counts as in progress, "6" or
                        ' "1000" as success, and any other value, including an empty one, as a
                        ' failure.
                        Select Case dr.Item("Result").ToString
                            Case "-1"
                                item.SubItems.Add("전송중").ForeColor = Color.DodgerBlue
                                intTalkSending += 1
                            Case "6", "1000"
                                item.SubItems.Add("성공").ForeColor = Color.MediumSeaGreen
                                intTalkSuccess += 1
                            Case Else
                                item.SubItems.Add("실패").ForeColor = Color.OrangeRed
                                intTalkFail += 1
                        End Select
                    End If
                    item.SubItems.Add(dr.Item("Message").ToString)

                    ' Only TalkStatus "resms" gets a label. Every other value adds an empty cell,
                    ' so the column count stays fixed.
                    Select Case dr.Item("TalkStatus").ToString
                        Case "resms"
                            item.SubItems.Add("문자재전송").ForeColor = Color.MediumSeaGreen
                        Case Else
                            item.SubItems.Add("")
                    End Select

                    item = Nothing

                Next
            End If

            ' The strip shows the total rows and then the scheduled, sending, success and failure
            ' counts. The last four add up to the total.
            stMemberInfoTalk.fnClear()
            stMemberInfoTalk.fnSetText1(dtData.Rows.Count & "건")
            stMemberInfoTalk.fnSetText2("예약 " & RiverControl.RcUserLib.fnFormatComma(intTalkReserve.ToString) & "건")
            stMemberInfoTalk.fnSetText3("전송 " & RiverControl.RcUserLib.fnFormatComma(intTalkSending.ToString) & "건")
            stMemberInfoTalk.fnSetText4("성공 " & RiverControl.RcUserLib.fnFormatComma(intTalkSuccess.ToString) & "건")
            stMemberInfoTalk.fnSetText5("실패 " & RiverControl.RcUserLib.fnFormatComma(intTalkFail.ToString) & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvMemberInfoTalk.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
