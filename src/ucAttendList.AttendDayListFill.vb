' Loads one day's attendance for the members matching the day tab's filters and fills the day list
' view with one row per member. A stored procedure returns the rows. An optional filter then
' narrows them, and each remaining row becomes a list item. Check-in, check-out and absence counts
' are tallied as rows are built and written to the status strip afterwards. Progress goes through
' BackgroundWorker1 using intWork and intWorkRate, which are class-level state shared with the
' rest of the control.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib

Partial Public Class ucAttendList
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds lvAttendDay from scratch on each call and refreshes the stAttendDay totals.
    ''' </summary>
    Private Sub UpdateList_AttendDay()

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Only the picker's start date is used, sent as separate year, month and day values.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_DAY",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatusDay.fnGetSelectedKey),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupDay)),
                                            New SqlParameter("@MemberTagKey", cboMemberTagDay.fnGetSelectedKey),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameDay)),
                                            New SqlParameter("@AttendYear", CDate(dtpAttendDate2.fnGetStartDate).Year),
                                            New SqlParameter("@AttendMonth", CDate(dtpAttendDate2.fnGetStartDate).Month),
                                            New SqlParameter("@AttendDay", CDate(dtpAttendDate2.fnGetStartDate).Day),
                                            New SqlParameter("@SearchKeyword", txtMemberSearchDay.Text.Replace("%", ""))
                                            )

            ' BeginUpdate is matched by EndUpdate in Finally, so the list resumes drawing even
            ' when the query or a row fails.
            lvAttendDay.BeginUpdate()
            lvAttendDay.Items.Clear()
            Dim intIn As Integer = 0
            Dim intInTotal As Integer = 0
            Dim intOutTotal As Integer = 0
            Dim intAbsentTotal As Integer = 0

            '초기화
            Dim strSelect As String = ""


            '제외대상
            If chkAttendViewTF.Checked = True Then
                ' When the box is checked, only members with an in or out time are kept. Otherwise
                ' the empty filter selects every row.
                strSelect = "LEN(InTime) > 0 OR LEN(OutTime) > 0 "
            End If


            If dt.Rows.Count > 0 Then
                Dim rows() As DataRow = dt.Select(strSelect, VARS.VARS_DEFAULT_SORT)

                For Each dr As DataRow In rows
                    ' intWork is not reset here, so it carries over from earlier calls. A progress
                    ' report is sent only when the whole percent differs from the bar's current
                    ' value, or on the last row. For example, with 200 rows the third row gives
                    ' 1.5, floored to 1, and is reported only if the bar is not already at 1.
                    intWork += 1
                    intWorkRate = intWork / rows.Length * 100
                    If intWork = rows.Length Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    ' Gender 1 uses image 10, gender 0 uses image 9, and any other value uses
                    ' image 0.
                    With lvAttendDay.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' The Tag keeps the whole DataRow inside an RcCode, so handlers can read
                        ' any column of the selected member.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString
                        ' A blank name shows a grey placeholder instead of a formatted name.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")))
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        Select Case CInt(dr("Gender"))
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        .SubItems.Add(fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        ' Absence is decided by InTime alone, and OutTime is counted separately. A
                        ' row with only an out time therefore counts as both absent and out.
                        If dr("InTime").ToString.Length > 0 Then
                            .SubItems.Add(CDate(dr("InTime")).ToString("HH:mm")).BackColor = Color.LightYellow
                            intInTotal += 1
                        Else
                            .SubItems.Add("").BackColor = Color.LightYellow
                            intAbsentTotal += 1
                        End If
                        If dr("OutTime").ToString.Length > 0 Then
                            .SubItems.Add(CDate(dr("OutTime")).ToString("HH:mm")).BackColor = Color.LightYellow
                            intOutTotal += 1
                        Else
                            .SubItems.Add("").BackColor = Color.LightYellow
                        End If
                        ' The stay length is computed only when both times exist. For example, in
                        ' at 09:00 and out at 10:30 gives 90 minutes.
                        If dr("InTime").ToString.Length > 0 And dr("OutTime").ToString.Length > 0 Then
                            intIn = DateDiff(DateInterval.Minute, CDate(dr("InTime")), CDate(dr("OutTime")))
                            .SubItems.Add(intIn.ToString & "분").BackColor = Color.LightYellow
                        Else
                            .SubItems.Add("").BackColor = Color.LightYellow
                        End If
                        .SubItems.Add(dr("UserName").ToString)
                        .SubItems.Add(dr("MemberAddr").ToString)
                        .SubItems.Add(dr("Email").ToString)
                        .SubItems.Add(fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), dr("LunarTF")))
                        .SubItems.Add(dr("EtcInfo1").ToString)
                        .SubItems.Add(dr("EtcInfo2").ToString)
                        .SubItems.Add(fnFormatComma(dr("MemberPoint")))
                        .SubItems.Add(fnFormatDate(dr("RegDate")))
                    End With
                Next
            End If
            stAttendDay.fnClear()
            ' The member total uses every returned row, even when the checkbox filter has hidden
            ' some of them.
            stAttendDay.fnSetText1(dt.Rows.Count & "명")
            stAttendDay.fnSetText2(VARS_ATTEND.VARS_ATTEND_IN_NAME & " " & intInTotal & "명")
            stAttendDay.fnSetText3(VARS_ATTEND.VARS_ATTEND_OUT_NAME & " " & intOutTotal & "명")
            stAttendDay.fnSetText4("결석 " & intAbsentTotal & "명")
        Catch ex As Exception
            ' On any error the list keeps the rows added so far and the status totals are not
            ' refreshed.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAttendDay.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
