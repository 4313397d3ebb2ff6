' Fills a calendar's appointment list for the month held in dtpCalendar, reporting progress
' through BackgroundWorker1 as rows are read. update_calendar_member adds membership-expiry
' entries and birthday entries, each pass switched on by its own flag. update_calendar_reserve
' adds reservation entries that pass a status filter. Both methods write the month title into
' lblCalendar, query a stored procedure for the month, and turn each row into an Appointment that
' keeps the row in Tag, with a short Subject and a multi-line Contents text. They share the fields
' intWork and intWorkRate for progress and pass any exception to fnErrorReport, so entries added
' before a failure stay in appts.
Imports RiverControl

Imports RiverSchedule
Imports RiverSchedule.Data

Imports Interop
Imports AxInterop.KTPCBizLib

Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class ucHome
    Inherits uc00UserControl

    ''' <summary>
    ''' Expiry entries take the progress range 0 to 50 and birthday entries 50 to 100. If only the
    ''' birthday pass runs it still goes from 50 to 100, and if only the expiry pass runs progress
    ''' stops at 50.
    ''' </summary>
    Private Sub update_calendar_member(appts As AppointmentList)
        Dim dt As DataTable ' the worker's own: the lists read the control's dt on the screen's thread meanwhile
        Try

            lblCalendar.Text = String.Format(" {0} 회원 현황", dtpCalendar.ToString("yyyy년 MM월"))

            Dim memberName As String = ""
            Dim memberInfo As String = ""
            Dim userAge As String = ""

            If blnCalEndMemberTF Then

                ' The month range starts at the first day, passed as text. The last day is found
                ' by going to the first of the next month and stepping back one day, so for a
                ' leap-year February, 1 March minus one day gives the 29th.
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_WITHSERVICE" _
                                             , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                             , New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF) _
                                             , New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF) _
                                             , New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                             , New SqlParameter("@ViewExpireTF", True) _
                                             , New SqlParameter("@LimitStartDate", dtpCalendar.ToString("yyyy-MM-01")) _
                                             , New SqlParameter("@LimitEndDate", CDate(dtpCalendar.AddMonths(1).ToString("yyyy-MM-01")).AddDays(-1))
                                             )

                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows

                        ' intWork is a field rather than a local, so this pass counts on from
                        ' whatever it holds on entry. The birthday pass and the reservation method
                        ' use the same counter.
                        intWork += 1
                        ' With 8 rows the rate climbs 6.25, 12.5 and so on, reaching 50 on the
                        ' last row.
                        intWorkRate = intWork / dt.Rows.Count * 50  '2개 WORK 이니 50%

                        ' A report is sent only when the whole part of the rate differs from the
                        ' bar's current value, or on the last row, so the pass always ends on its
                        ' final figure without a report for every row.
                        If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                            BackgroundWorker1.ReportProgress(intWorkRate)
                        End If

                        memberName = fnGetName(CType(dr("MemberKey"), Integer), CType(dr("MemberName"), String))

                        ' The detail text starts with an expiry header and the member's name,
                        ' nickname and mobile number. The mobile is formatted with the masking
                        ' flag from the menu settings.
                        memberInfo = "[만기]" & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & ": " & memberName & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & ": " & dr("NickName").ToString() & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & ": " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF) & vbNewLine _
                                            & "──────────────────────" & vbNewLine
                        ' Type codes 0 to 4 pick the product label. Any other code adds no product
                        ' line, but the newline below is still appended, which leaves a blank
                        ' line.
                        Select Case CType(dr("ProductType"), Integer)
                            Case 0 : memberInfo &= "상품: [판매] " & dr("ProductName").ToString()
                            Case 1 : memberInfo &= "상품: [기간] " & dr("ProductName").ToString()
                            Case 2 : memberInfo &= "상품: [쿠폰] " & dr("ProductName").ToString()
                            Case 3 : memberInfo &= "상품: [시간] " & dr("ProductName").ToString()
                            Case 4 : memberInfo &= "상품: [대여] " & dr("ProductName").ToString()
                        End Select

                        memberInfo &= vbNewLine
                        memberInfo &= String.Format("금액: {0}원{1}", RcUserLib.fnFormatComma(dr("PayPrice").ToString()), vbNewLine)
                        memberInfo &= String.Format("등록기간: {0}~{1}{2}", RcUserLib.fnFormatDate(CType(dr("StartDate"), Date)), RcUserLib.fnFormatDate(CType(dr("LimitDate"), Date)), vbNewLine)
                        ' Only coupon (2) and time (3) products show a remaining amount. Time
                        ' products show minutes when LimitMinuteTF is set and hours otherwise.
                        If CType(dr("ProductType"), Integer) = 2 Then        'PROD_SELL_DIV_COUPON
                            memberInfo &= String.Format("남은횟수: {0}회{1}", RcUserLib.fnFormatComma(dr("RemainCount").ToString()), vbNewLine)
                        ElseIf CType(dr("ProductType"), Integer) = 3 Then
                            If CBool(dr("LimitMinuteTF")) Then
                                memberInfo &= String.Format("남은시간: {0}분{1}", RcUserLib.fnFormatComma(dr("RemainTime").ToString()), vbNewLine)
                            Else
                                memberInfo &= String.Format("남은시간: {0}시간{1}", RcUserLib.fnFormatComma(dr("RemainTime").ToString()), vbNewLine)
                            End If
                        End If

                        memberInfo &= String.Format("결제일자: {0}", RcUserLib.fnFormatDate(CType(dr("PayDate"), Date)))

                        Dim appt As New Appointment
                        With appt
                            ' The source row travels with the entry so the full record stays
                            ' reachable from the appointment.
                            .Tag = dr

                            ' Expiry entries have zero length: they start and end at the same
                            ' LimitDate instant.
                            .DateStart = CType(dr("LimitDate"), Date)
                            .DateEnd = CType(dr("LimitDate"), Date)

                            .Subject = memberName & " 만기"
                            .Contents = memberInfo

                            .ColorTextBrush = New SolidBrush(Color.Black)
                            .ColorBlockBrush = New SolidBrush(Color.OrangeRed)
                            ' The light brush is the same hue at alpha 32 of 255, about 12.5 %
                            ' opacity.
                            .ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, Color.OrangeRed.R, Color.OrangeRed.G, Color.OrangeRed.B))

                        End With

                        appts.Add(appt)
                    Next

                End If
            End If

            If blnCalBirthMemberTF Then
                ' The birthday query gets only the month number of dtpCalendar, not its year; the
                ' year is applied when the entries are placed below.
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_ANNIDAY_SELECT" _
                                             , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                             , New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF) _
                                             , New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF) _
                                             , New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                             , New SqlParameter("@EventDiv", 1) _
                                             , New SqlParameter("@SolarMonth", dtpCalendar.Month)
                                             )
                ' intWork is reset so this pass measures only its own rows, taking the rate from
                ' just above 50 to 100. With 4 rows that gives 62.5, 75, 87.5 and 100.
                intWork = 0
                If dt.Rows.Count > 0 Then

                    For Each dr As DataRow In dt.Rows

                        intWork += 1
                        intWorkRate = 50 + intWork / dt.Rows.Count * 50  '2개 WORK 이니 50%

                        If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                            BackgroundWorker1.ReportProgress(intWorkRate)
                        End If

                        memberName = fnGetName(CType(dr("MemberKey"), Integer), CType(dr("MemberName"), String))

                        memberInfo = "[생일]" & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & ": " & memberName & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & ": " & dr("NickName").ToString() & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & ": " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF) & vbNewLine _
                                            & "──────────────────────" & vbNewLine


                        ' The first call passes the extra True flag. When year, month and day are
                        ' all positive, a non-empty first result becomes "X세 (Y세)", where Y comes
                        ' from the call without the flag; an empty first result is replaced by
                        ' "Y세" alone. If any part is zero, the first result is kept as it is. The
                        ' age line is shown only when the final text is non-empty.
                        userAge = RcUserLib.fnCalcAge(CType(dr("BirthYear"), Integer), CType(dr("BirthMonth"), Integer), CType(dr("BirthDay"), Integer), True)
                        If dr("BirthYear") > 0 And dr("BirthMonth") > 0 And dr("BirthDay") > 0 Then
                            If userAge.Length > 0 Then
                                userAge &= "세" & " (" & RcUserLib.fnCalcAge(CType(dr("BirthYear"), Integer), CType(dr("BirthMonth"), Integer), CType(dr("BirthDay"), Integer)) & "세)"
                            Else
                                userAge = RcUserLib.fnCalcAge(CType(dr("BirthYear"), Integer), CType(dr("BirthMonth"), Integer), CType(dr("BirthDay"), Integer)) & "세"
                            End If
                        End If
                        If userAge.Length > 0 Then
                            memberInfo &= "나이: " & userAge & vbNewLine
                        End If
                        ' Lunar birthdays show both the stored lunar date and the solar date taken
                        ' from EventDate. All other birthdays show the stored date once.
                        If CBool(dr("LunarTF")) Then
                            memberInfo &= "음력: " & RcUserLib.fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), False) & vbNewLine
                            memberInfo &= "양력: " & RcUserLib.fnFormatBirthday(CType(dr("EventDate"), Date).Year, CType(dr("EventDate"), Date).Month, CType(dr("EventDate"), Date).Day, False)
                        Else
                            memberInfo &= "생일: " & RcUserLib.fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), False)
                        End If

                        Dim appt As New Appointment
                        With appt
                            .Tag = dr

                            ' The entry is placed in the shown year using only the month and day
                            ' of EventDate. An EventDate of 29 February in a non-leap shown year
                            ' is placed on 28 February.
                            .DateStart = New DateTime(dtpCalendar.Year, CType(dr("EventDate"), Date).Month, Math.Min(CType(dr("EventDate"), Date).Day, DateTime.DaysInMonth(dtpCalendar.Year, CType(dr("EventDate"), Date).Month)))
                            ' Birthday entries are zero-length as well, with the same start and
                            ' end.
                            .DateEnd = New DateTime(dtpCalendar.Year, CType(dr("EventDate"), Date).Month, Math.Min(CType(dr("EventDate"), Date).Day, DateTime.DaysInMonth(dtpCalendar.Year, CType(dr("EventDate"), Date).Month)))

                            .Subject = memberName & " 생일"
                            .Contents = memberInfo

                            .ColorTextBrush = New SolidBrush(Color.Black)
                            .ColorBlockBrush = New SolidBrush(Color.DodgerBlue)
                            ' Birthdays use DodgerBlue blocks, which sets them apart from the
                            ' OrangeRed expiry entries.
                            .ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, Color.DodgerBlue.R, Color.DodgerBlue.G, Color.DodgerBlue.B))

                        End With

                        appts.Add(appt)
                    Next

                End If
            End If


        Catch ex As Exception
            ' An exception in the expiry pass jumps straight here, so the birthday pass does not
            ' run for that call.
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub


    ''' <summary>
    ''' Adds one entry for each reservation in the shown month that passes the cancel filter, with
    ''' progress over the full 0 to 100 range. It finishes by writing a count into
    ''' txtCalendarStatus.
    ''' </summary>
    Private Sub update_calendar_reserve(appts As AppointmentList)
        Dim dt As DataTable ' the worker's own: the lists read the control's dt on the screen's thread meanwhile
        Try

            lblCalendar.Text = String.Format(" {0} 예약 현황", dtpCalendar.ToString("yyyy년 MM월"))

            ' @ReserveStatus is passed empty; status filtering happens in the loop, using
            ' blnCalCancelReserveTF.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_RESERVE_SELECT" _
                                         , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                         , New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF) _
                                         , New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF) _
                                         , New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                         , New SqlParameter("@ReserveStatus", "") _
                                         , New SqlParameter("@StartDate", dtpCalendar.ToString("yyyy-MM-01")) _
                                         , New SqlParameter("@EndDate", CDate(dtpCalendar.AddMonths(1).ToString("yyyy-MM-01")).AddDays(-1))
                                         )
            ' These hold each row's title prefix, status text and block colour. Every branch below
            ' sets all three for every row, so nothing carries over from one row to the next.
            Dim bzTitleName As String = ""
            Dim bzTitleName2 As String = ""
            Dim bzColor As Color = Color.White
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    intWork += 1
                    ' intWork is not reset here, so the rate counts on from its value on entry.
                    intWorkRate = intWork / dt.Rows.Count * 100

                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' When blnCalCancelReserveTF is set, every row is shown. Otherwise only "예약중"
                    ' and "요청" pass, so "취소", "부도" and any other status get no entry.
                    If blnCalCancelReserveTF Or (Not blnCalCancelReserveTF And (dr("ReserveStatus") = "예약중" Or dr("ReserveStatus") = "요청")) Then

                        Dim appt As New Appointment
                        With appt
                            .Tag = dr

                            ' An end that is not after the start is replaced by one hour from the
                            ' start, so 14:00 to 14:00 becomes 14:00 to 15:00.
                            If dr("ReserveDate") >= dr("ReserveEnd") Then
                                .DateStart = CType(dr("ReserveDate"), Date)
                                .DateEnd = CType(dr("ReserveDate"), Date).AddHours(1)
                            Else
                                .DateStart = CType(dr("ReserveDate"), Date)
                                .DateEnd = CType(dr("ReserveEnd"), Date)
                            End If

                            ' "취소" and "부도" use their own word as the title prefix and status,
                            ' with OrangeRed text. "요청" keeps its prefix only while the start is
                            ' still ahead; otherwise the status reads "완료" with no prefix, and the
                            ' text is DodgerBlue either way. Any other status gets no prefix: it
                            ' reads "예약중" with icon 0 if the start is ahead, or "완료" if not, and
                            ' its text brush is left unset.
                            If dr("ReserveStatus") = "취소" Then
                                bzTitleName = "취소 "
                                bzTitleName2 = "취소"
                                .ColorTextBrush = New SolidBrush(Color.OrangeRed)
                            ElseIf dr("ReserveStatus") = "부도" Then
                                bzTitleName = "부도 "
                                bzTitleName2 = "부도"
                                .ColorTextBrush = New SolidBrush(Color.OrangeRed)
                            ElseIf dr("ReserveStatus") = "요청" Then
                                If Now < CType(dr("ReserveDate"), Date) Then
                                    bzTitleName = "요청 "
                                    bzTitleName2 = "요청"
                                Else
                                    bzTitleName = ""
                                    bzTitleName2 = "완료"
                                End If
                                .ColorTextBrush = New SolidBrush(Color.DodgerBlue)
                            Else
                                bzTitleName = ""
                                If Now < CType(dr("ReserveDate"), Date) Then
                                    bzTitleName2 = "예약중"
                                    .IconImage = imgReserve.Images(0)
                                Else
                                    bzTitleName2 = "완료"
                                End If
                            End If
                            ' The cutoff is midnight at the start of yesterday, made by formatting
                            ' yesterday as a date and parsing it back. Rows registered after it
                            ' get icon 1, which replaces the upcoming icon set above; at 10:00
                            ' today, anything registered after 00:00 yesterday qualifies.
                            If CDate(Now.AddDays(-1).ToString("yyyy-MM-dd")) < CType(dr("RegDate"), Date) Then
                                .IconImage = imgReserve.Images(1)
                            End If

                            ' A row with an empty member name is titled "(모름)" after its prefix.
                            If dr("MemberName").ToString.Length > 0 Then
                                bzTitleName &= fnGetName(CType(dr("MemberKey"), Integer), CType(dr("MemberName"), String))
                            Else
                                bzTitleName &= "(모름)"
                            End If

                            ' Settings 1 to 7 put the start time, in the configured format, at the
                            ' front of the title. Setting 7 uses nickname and type instead of the
                            ' prefixed name, so the status prefix is dropped. Any value outside 0
                            ' to 7 leaves Subject unset.
                            Select Case VARS_RESERVE.VARS_RESERVE_CALENDAR_VIEW
                                Case 0 '회원명
                                    .Subject = bzTitleName

                                Case 1
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & bzTitleName

                                Case 2
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & bzTitleName & " " & dr("ReserveTypeName").ToString

                                Case 3
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & bzTitleName & " " & dr("GuestCount").ToString & "명"

                                Case 4
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & bzTitleName & " " & dr("ReserveUserName").ToString

                                Case 5
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & bzTitleName & " " & dr("ReserveRoomName").ToString

                                Case 6
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & bzTitleName & " " & dr("NickName").ToString

                                Case 7
                                    .Subject = CType(dr("ReserveDate"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & " " & dr("NickName").ToString & " " & dr("ReserveTypeName").ToString

                            End Select


                            .Contents = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & ": " & If(dr("MemberName").ToString.Length > 0, fnGetName(CType(dr("MemberKey"), Integer), CType(dr("MemberName"), String)), "(모름)") & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & ": " & dr("NickName").ToString() & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & ": " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF) & vbNewLine _
                                            & "──────────────────────" & vbNewLine _
                                            & "상태: " & bzTitleName2 & vbNewLine _
                                            & "유형: " & dr("ReserveTypeName").ToString & vbNewLine

                            ' The raw ReserveDate and ReserveEnd are compared here, not the
                            ' widened block above. A start equal to the end shows a single date
                            ' and time; otherwise the start's date and time are followed by the
                            ' end's time alone.
                            If dr("ReserveDate") = dr("ReserveEnd") Then
                                .Contents &= "일시: " & CType(dr("ReserveDate"), Date).ToString(String.Format("yyyy-MM-dd {0}", VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)) & vbNewLine
                            Else
                                .Contents &= "일시: " & CType(dr("ReserveDate"), Date).ToString(String.Format("yyyy-MM-dd {0}", VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)) & "~" & CType(dr("ReserveEnd"), Date).ToString(VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbNewLine
                            End If

                            .Contents &= "호실: " & dr("ReserveRoomName").ToString & vbNewLine _
                                            & "인원: " & dr("GuestCount").ToString & "명" & vbNewLine _
                                            & VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & ": " & dr("ReserveUserName").ToString & vbNewLine _
                                            & "별도요청: " & dr("RequestMent").ToString & vbNewLine _
                                            & "예약상품: " & dr("ReserveProduct").ToString & vbNewLine _
                                            & "──────────────────────" & vbNewLine _
                                            & "기타메모: " & dr("EtcMemo").ToString & vbNewLine _
                                            & "접수일자: " & CType(dr("RegDate"), Date).ToString("yyyy-MM-dd HH:mm")

                            ' A stored -1 falls back to Gainsboro. Other values are read as a
                            ' packed 32-bit ARGB integer, with alpha in the top byte.
                            If dr("ReserveTypeBackColor") = -1 Then
                                bzColor = Color.Gainsboro
                            Else
                                bzColor = Color.FromArgb(CType(dr("ReserveTypeBackColor"), Integer))
                            End If
                            .ColorBlockBrush = New SolidBrush(bzColor)
                            .ColorBlockBrushLight = New SolidBrush(Color.FromArgb(32, bzColor.R, bzColor.G, bzColor.B))

                        End With

                        appts.Add(appt)

                    End If
                Next

            End If

            ' The count shown is intWork, which counts every row read, including rows hidden by
            ' the status filter, plus whatever intWork held on entry.
            txtCalendarStatus.Text = "예약 " & RcUserLib.fnFormatComma(intWork) & "건"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub



End Class
