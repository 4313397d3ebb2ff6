' Loads attendance data through stored procedures on DBCONN.SV_MAIN and fills two ListViews with
' the results. Both methods pass the login user, the menu-permission flags and the on-screen
' filters to the procedure. Each stores the returned table in the shared field dt and builds one
' row per record. While doing so, each advances the shared counter intWork and reports progress
' through BackgroundWorker1. Both methods pause ListView painting with BeginUpdate and resume it
' in Finally, and any exception goes to fnErrorReport.
Imports System.ComponentModel
Imports RiverControl
Imports RiverControl.DataGridViewNumericEditingControl
Imports RiverControl.RcUserLib

Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class ucAttendList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' 출석부 갱신
    ''' </summary>
    Private Sub UpdateList_AttendBoard()
        ' Builds the monthly attendance board: one row per member with 31 day cells, a member
        ' total, a closing daily-totals row, and attendance rates in stAttendBoard.
        Try
            Me.Cursor = Cursors.WaitCursor
            '-------------------------------------------------------------------------------------
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_BOARD", New SqlParameter() {
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatusBoard.fnGetSelectedKey()),
                                            New SqlParameter("@MemberGroupKey", cboMemberGroupBoard.fnGetSelectedKey()),
                                            New SqlParameter("@MemberTagKey", cboMemberTagBoard.fnGetSelectedKey()),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameBoard)),
                                            New SqlParameter("@StartDate", dtpAttendDateBoard.fnGetStartDate()),
                                            New SqlParameter("@EndDate", dtpAttendDateBoard.fnGetEndDate()),
                                            New SqlParameter("@SearchKeyword", txtMemberSearchBoard.Text.Replace("%", ""))
                                            })
            '-------------------------------------------------------------------------------------
            lvAttendBoard.BeginUpdate()
            lvAttendBoard.Items.Clear()
            Dim intLoop As Integer = 0
            Dim intAttendCount As Integer = 0
            Dim intAttendTotalCount As Integer = 0
            ' Declaring with (31) gives indices 0 to 31. Day d is counted at index d, so index 0
            ' is never used.
            Dim intAttendCountPerDay(31) As Integer
            Dim strfilter As String = ""
            '-----------------------------------------------------
            If chkAttendViewBoardTF.Checked Then
                ' When the box is checked, Select keeps only members whose AttendCount is above
                ' zero. The kept rows are ordered by VARS.VARS_DEFAULT_SORT.
                strfilter = "AttendCount > 0 "
            End If

            '-----------------------------------------------------
            If dt.Rows.Count > 0 Then
                ' Clears the per-day totals for days 1 to 31 before any row is counted. The
                ' daily-totals row is only built inside this block, when the result has rows.
                intLoop = 1
                Do Until intLoop > 31
                    intAttendCountPerDay(intLoop) = 0
                    intLoop += 1
                Loop
                '-----------------------------------------------------
                Dim drList As DataRow() = dt.Select(strfilter, VARS.VARS_DEFAULT_SORT)
                For Each dr As DataRow In drList
                    ' intWork is a class-level counter. It is incremented here but never reset in
                    ' this method.
                    intWork += 1
                    ' The percentage is taken against the filtered list. A
                    ' report goes out on the last row or when the whole percent changes.
                    intWorkRate = intWork / drList.Length * 100
                    If intWork = drList.Length Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' 출석회수 
                    intAttendCount = 0
                    ' Counts the days marked 1 in columns Ch1 to Ch31. For example, a row with Ch1
                    ' = 1, Ch5 = 1 and every other Ch column 0 gives 2.
                    For intLoop = 1 To 31
                        If CInt(dr("Ch" & intLoop)) = 1 Then
                            intAttendCount += 1
                        End If
                    Next

                    ' Picks image index 10 for gender 1, 9 for gender 0 and 0 for anything else.
                    Dim lst = lvAttendBoard.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                    lst.UseItemStyleForSubItems = False
                    ' The tag keeps the whole source row with the ListView item.
                    lst.Tag = New RcCode("", dr)
                    lst.Text = dr("MemberNo").ToString
                    ' Exactly one branch runs, so the name is always sub-item 1 and every later
                    ' column keeps a fixed position.
                    If dr("MemberName").ToString.Length > 0 Then
                        lst.SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName")))
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        lst.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    lst.SubItems.Add(dr("CallName").ToString)
                    lst.SubItems.Add(dr("NickName").ToString)
                    ' The group cell's background is the ARGB integer stored in GroupBackColor.
                    lst.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                    Select Case CInt(dr("Gender"))
                        Case 1  ' 남
                            lst.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case 0 ' 여
                            lst.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case Else
                            lst.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select
                    ' The age-range text colour comes from the ARGB integer in AgeRangeTextColor.
                    lst.SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                    lst.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    '----------------------------------------------------------------------------------------
                    For intLoop = 1 To 31
                        If CInt(dr("Ch" & intLoop)) = 1 Then
                            lst.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                            ' Adds this member's mark to that day's total for the statistics row.
                            intAttendCountPerDay(intLoop) += 1
                        Else
                            lst.SubItems.Add("")
                        End If
                        ' Builds a date from the start date's year and month plus the loop day.
                        ' IsDate rejects days past the month's end, such as day 31 in April or day
                        ' 30 in February, and those cells keep their default colour. Sundays get
                        ' LavenderBlush, Saturdays AliceBlue and weekdays White, and every column
                        ' is coloured by the start date's month.
                        If IsDate(CDate(dtpAttendDateBoard.fnGetStartDate).Year & "-" & CDate(dtpAttendDateBoard.fnGetStartDate).Month & "-" & intLoop) Then
                            Select Case CDate(CDate(dtpAttendDateBoard.fnGetStartDate).Year & "-" & CDate(dtpAttendDateBoard.fnGetStartDate).Month & "-" & intLoop).DayOfWeek
                                Case DayOfWeek.Sunday
                                    lst.SubItems(intLoop + 7).BackColor = Color.LavenderBlush
                                Case DayOfWeek.Monday
                                    lst.SubItems(intLoop + 7).BackColor = Color.White
                                Case DayOfWeek.Tuesday
                                    lst.SubItems(intLoop + 7).BackColor = Color.White
                                Case DayOfWeek.Wednesday
                                    lst.SubItems(intLoop + 7).BackColor = Color.White
                                Case DayOfWeek.Thursday
                                    lst.SubItems(intLoop + 7).BackColor = Color.White
                                Case DayOfWeek.Friday
                                    lst.SubItems(intLoop + 7).BackColor = Color.White
                                Case DayOfWeek.Saturday
                                    lst.SubItems(intLoop + 7).BackColor = Color.AliceBlue
                            End Select
                        End If
                    Next

                    '-------------------------------------------------------------------------------------------------
                    If intAttendCount = 0 Then
                        ' The last column holds the member's attendance total, shown in gray when
                        ' it is zero.
                        lst.SubItems.Add(intAttendCount.ToString).ForeColor = Color.Gray
                    Else
                        lst.SubItems.Add(intAttendCount.ToString)
                    End If

                    ' Collects every member's total for the rate calculation below.
                    intAttendTotalCount += intAttendCount

                    lst = Nothing
                Next
                '------------------------------------------------------------------------------------------------------------------
                Dim lvItem As ListViewItem = lvAttendBoard.Items.Add("일별통계", 3)
                lvItem.UseItemStyleForSubItems = False
                lvItem.Tag = New RcCode
                lvItem.BackColor = Color.LightYellow
                ' Seven blank cells sit under the name-to-mobile columns, so the daily totals line
                ' up with day sub-items 8 to 38.
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                For intLoop = 1 To 31
                    ' A day with no attendance is left blank instead of showing 0.
                    If intAttendCountPerDay(intLoop) = 0 Then
                        lvItem.SubItems.Add("").BackColor = Color.LightYellow
                    Else
                        lvItem.SubItems.Add(intAttendCountPerDay(intLoop).ToString).BackColor = Color.LightYellow
                    End If
                Next

                ' A blank cell under the total column gives this row the same 40 cells as a member
                ' row.
                lvItem.SubItems.Add("").BackColor = Color.LightYellow
                lvItem = Nothing
            End If

            '-----------------------------------------------------------------------------------------
            '- 통계
            '-----------------------------------------------------------------------------------------
            Dim intAttendRate20 As Integer = 0
            Dim intAttendRate25 As Integer = 0
            Dim intAttendRate30 As Integer = 0
            ' The person count comes from the whole result, not the filtered drList. With the
            ' checkbox on, members hidden for having no attendance still count in the denominator.
            Dim intAttendTotalPerson As Integer = dt.Rows.Count

            stAttendBoard.fnClear()
            stAttendBoard.fnSetText1(dt.Rows.Count & "명")
            If intAttendTotalPerson > 0 Then
                ' Each rate divides total attendances by the attendances possible if every person
                ' came on 20, 25 or 30 days. For example, 3 people with 45 attendances give
                ' 45/60*100 = 75, 45/75*100 = 60 and 45/90*100 = 50. Storing the quotient in an
                ' Integer rounds it, and the guard above keeps the denominator nonzero.
                intAttendRate20 = intAttendTotalCount / (intAttendTotalPerson * 20) * 100
                intAttendRate25 = intAttendTotalCount / (intAttendTotalPerson * 25) * 100
                intAttendRate30 = intAttendTotalCount / (intAttendTotalPerson * 30) * 100
                stAttendBoard.fnSetText2("출석률(20일) " & intAttendRate20 & "%")
                stAttendBoard.fnSetText3("출석률(25일) " & intAttendRate25 & "%")
                stAttendBoard.fnSetText4("출석률(30일) " & intAttendRate30 & "%")
            End If
        Catch ex As Exception '-error
            ' The exception is reported with the control's Text. The Finally block below still
            ' runs.
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success or failure, so the list always resumes painting and the wait cursor
            ' is always cleared.
            lvAttendBoard.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Lists coupon deductions recorded at attendance for the chosen date range, then shows the row
    ''' count and the summed use count in stCoupon.
    ''' </summary>
    Private Sub UpdateList_Coupon()
        Try
            Me.Cursor = Cursors.WaitCursor
            '-------------------------------------------------------------------------------------
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_COUPON", New SqlParameter() {
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MemberKey", btnCouponSearchMember.Tag),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@StartDate", dtpCouponDate.fnGetStartDate()),
                                            New SqlParameter("@EndDate", dtpCouponDate.fnGetEndDate()),
                                            New SqlParameter("@SearchKeyword", txtCouponSearch.Text.Replace("%", ""))
                                            })

            '-------------------------------------------------------------------------------------
            lvAttendCoupon.BeginUpdate()
            lvAttendCoupon.Items.Clear()
            Dim intPriceTotal As Integer = 0
            '-----------------------------------------------------
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    ' Progress here is measured against the full result, since this list applies
                    ' no row filter.
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' Every coupon row uses image index 0, whatever the member's gender.
                    Dim lst As ListViewItem = lvAttendCoupon.Items.Add("", 0)
                    lst.UseItemStyleForSubItems = False
                    lst.Tag = New RcCode("", dr)
                    lst.Text = dr("MemberNo").ToString

                    If dr("MemberName").ToString.Length > 0 Then
                        lst.SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName")))
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        lst.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    lst.SubItems.Add(dr("CallName").ToString)
                    lst.SubItems.Add(dr("NickName").ToString)
                    lst.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                    Select Case CInt(dr("Gender"))
                        Case 1  ' 남
                            lst.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case 0 ' 여
                            lst.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case Else
                            lst.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select
                    lst.SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                    lst.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    ' The last three columns are product, comma-formatted use count and attendance
                    ' time to the minute.
                    lst.SubItems.Add(dr("ProductName").ToString)
                    lst.SubItems.Add(RcUserLib.fnFormatComma(dr("UseCount").ToString))
                    lst.SubItems.Add(CDate(dr("AttendDate")).ToString("yyyy-MM-dd HH:mm"))

                    ' Sums the raw UseCount values, so the total counts deducted uses, not money.
                    ' For example, rows of 1, 2 and 1 give "총차감 4회".
                    intPriceTotal += dr("UseCount")

                    lst = Nothing

                Next
            End If
            '-----------------------------------------------------------------------------------------
            '--통계
            '-----------------------------------------------------------------------------------------
            stCoupon.fnClear()
            ' Shows the record count, then the total deductions, whether or not any rows came
            ' back.
            stCoupon.fnSetText1(dt.Rows.Count & "건")
            stCoupon.fnSetText2("총차감 " & intPriceTotal & "회")

        Catch ex As Exception '-error
            fnErrorReport(Me.Text, ex)
        Finally
            lvAttendCoupon.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
