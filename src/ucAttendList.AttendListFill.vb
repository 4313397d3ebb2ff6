' Loads one day's attendance records through the CS_MEMBER_ATTEND_SELECT procedure and rebuilds
' lvAttendList with one row per record. The filters come from the group, tag and user combos, the
' date picker, the search box and the login and menu permission values. Each row is filled column
' by column with coloured subitems, and the in and out records are tallied into the status strip.
' Progress goes to BackgroundWorker1 through the shared fields intWork and intWorkRate. This
' method increments those fields but never resets them. The result is stored in the shared field
' dt, replacing any earlier table.
Imports System.Data.SqlClient
Imports RiverControl
Imports System.ComponentModel

Partial Public Class ucAttendList
    Inherits uc00UserControl

    Private Sub UpdateList_AttendList()

        Try
            Cursor = Cursors.WaitCursor

            ' Only the year, month and day of the picker's start date are sent, so one calendar
            ' day is queried. Percent signs are removed from the keyword before it is passed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT", New SqlParameter() _
                                            {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                             New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                             New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlParameter("@MemberGroupKey", cboMemberGroup.fnGetSelectedKey),
                                             New SqlParameter("@MemberTagKey", cboMemberTag.fnGetSelectedKey),
                                             New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserName1)),
                                             New SqlParameter("@AttendYear", CDate(dtpAttendDate1.fnGetStartDate).Year),
                                             New SqlParameter("@AttendMonth", CDate(dtpAttendDate1.fnGetStartDate).Month),
                                             New SqlParameter("@AttendDay", CDate(dtpAttendDate1.fnGetStartDate).Day),
                                             New SqlParameter("@SearchKeyword", txtMemberSearch1.Text.Replace("%", ""))
                                            })

            ' BeginUpdate stops repainting while rows are added. The matching EndUpdate is in
            ' Finally, so the list repaints even when an exception leaves it half filled.
            lvAttendList.BeginUpdate()
            lvAttendList.Items.Clear()
            lvAttendList.CheckBoxes = False
            lvAttendList.MultiSelect = False

            Dim intIn As Integer = 0
            Dim intOut As Integer = 0
            Dim fltBodyTemp As Single = 0.0

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    intWork += 1
                    ' Progress is reported only when the whole-number percentage differs from the
                    ' bar or on the last row. For example, with 200 rows the third row gives 1.5;
                    ' if the bar already shows 1, nothing is reported.
                    intWorkRate = CSng(intWork / dt.Rows.Count * 100)
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index is 10 for Gender 1, 9 for Gender 0 and 0 for any other
                    ' value.
                    Dim lvi As ListViewItem = lvAttendList.Items.Add("", CInt(IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0))))
                    ' Without this, the item's own style would override the per-cell colours set
                    ' below.
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", dr)

                    lvi.Text = dr("MemberNo").ToString
                    ' Subitems are matched to columns only by position, so every branch below adds
                    ' a fixed number of cells. A name or a grey placeholder always takes this
                    ' column.
                    If dr("MemberName").ToString.Length > 0 Then
                        lvi.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")))
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        lvi.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    lvi.SubItems.Add(dr("CallName").ToString)
                    lvi.SubItems.Add(dr("NickName").ToString)
                    ' GroupBackColor is read as a packed ARGB integer.
                    lvi.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                    Select Case CInt(dr("Gender"))
                        Case 0
                            lvi.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1
                            lvi.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else
                            lvi.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select

                    lvi.SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                    ' The light yellow background groups the time and attendance-type cells.
                    lvi.SubItems.Add(CDate(dr("AttendDate")).ToString("HH:mm")).BackColor = Color.LightYellow

                    ' Only types 0 and 1 are counted. Any other type adds a blank yellow cell, so
                    ' the total row count can exceed in plus out.
                    Select Case CInt(dr("AttendType"))
                        Case 0
                            lvi.SubItems.Add(VARS_ATTEND.VARS_ATTEND_IN_NAME, Color.DodgerBlue, Color.LightYellow, Font)
                            intIn += 1
                        Case 1
                            lvi.SubItems.Add(VARS_ATTEND.VARS_ATTEND_OUT_NAME, Color.OrangeRed, Color.LightYellow, Font)
                            intOut += 1
                        Case Else
                            lvi.SubItems.Add("").BackColor = Color.LightYellow
                    End Select

                    ' Upper-casing makes the match case-insensitive. An unrecognised method is
                    ' shown as stored, in silver.
                    Select Case dr("AttendMethod").ToString.ToUpper
                        Case "KIOSK"
                            lvi.SubItems.Add("PC키오스크").ForeColor = Color.MediumSeaGreen
                        Case "CARD"
                            lvi.SubItems.Add("PC카드").ForeColor = Color.MediumSeaGreen
                        Case "PC"
                            lvi.SubItems.Add("PC관리자").ForeColor = Color.OrangeRed
                        Case "ATTEND"
                            lvi.SubItems.Add("모바일출입앱").ForeColor = Color.MediumSeaGreen
                        Case "MOBILE"
                            lvi.SubItems.Add("모바일관리자").ForeColor = Color.OrangeRed
                        Case Else
                            lvi.SubItems.Add(dr("AttendMethod")).ForeColor = Color.Silver
                    End Select

                    ' A paid record adds the product name and a usage cell; an unpaid record adds
                    ' two blanks, so two columns are used either way. For example, UseCount 5 with
                    ' ProductType 3 and LimitMinuteTF false shows "5시간". A UseCount of zero, or
                    ' any product type other than 2 or 3, leaves the usage cell blank.
                    If CInt(dr("PaymentKey")) > 0 Then
                        lvi.SubItems.Add(dr("ProductName").ToString)
                        If dr("UseCount") <> 0 Then
                            If CInt(dr("ProductType")) = 2 Then
                                lvi.SubItems.Add(dr("UseCount").ToString & "회")
                            ElseIf CInt(dr("ProductType")) = 3 Then
                                lvi.SubItems.Add(dr("UseCount").ToString & IIf(CBool(dr("LimitMinuteTF")), "분", "시간"))
                            Else
                                lvi.SubItems.Add("")
                            End If
                        Else
                            lvi.SubItems.Add("")
                        End If
                    Else
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                    End If

                    '' 체온
                    fltBodyTemp = CInt(dr("BodyTemp") * 10) / 10
                    ' The reading above is rounded to one decimal with CInt, so 36.67 becomes 367
                    ' and then 36.7. Zero is treated as no reading and shown blank. Values from
                    ' 37.5 up are red, and the format pads single digits, so 9.5 shows as "09.5℃".
                    If fltBodyTemp = 0 Then
                        lvi.SubItems.Add("")
                    ElseIf fltBodyTemp < 37.5 Then
                        lvi.SubItems.Add(fltBodyTemp.ToString("00.0℃")).ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add(fltBodyTemp.ToString("00.0℃")).ForeColor = Color.OrangeRed
                    End If

                    ' When the check was done, four cells are added: a green mark, then one cell
                    ' for each of the three answers, with a red ○ for yes and a green × for no.
                    ' Otherwise a red × is followed by three grey blanks, which keeps the same
                    ' four columns.
                    If CBool(dr("Covid19CheckTF")) Then

                        lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen

                        If CBool(dr("Ask1")) Then
                            lvi.SubItems.Add("○").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                        End If

                        If CBool(dr("Ask2")) Then
                            lvi.SubItems.Add("○").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                        End If

                        If CBool(dr("Ask3")) Then
                            lvi.SubItems.Add("○").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.MediumSeaGreen
                        End If

                    Else

                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                        lvi.SubItems.Add("").BackColor = Color.WhiteSmoke
                        lvi.SubItems.Add("").BackColor = Color.WhiteSmoke
                        lvi.SubItems.Add("").BackColor = Color.WhiteSmoke

                    End If

                    lvi.SubItems.Add(dr("UserName").ToString)

                    lvi = Nothing

                Next

            End If

            ' The status strip shows the total row count, then the in and out tallies from this
            ' pass.
            stAttendList.fnClear()
            stAttendList.fnSetText1(CStr(dt.Rows.Count) & "명")
            stAttendList.fnSetText2(VARS_ATTEND.VARS_ATTEND_IN_NAME & " " & CStr(intIn) & "명")
            stAttendList.fnSetText3(VARS_ATTEND.VARS_ATTEND_OUT_NAME & " " & CStr(intOut) & "명")


        Catch ex As Exception
            ' The error is reported under the control's title. Rows added before the failure stay
            ' in the list, and the status strip keeps its earlier text.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAttendList.EndUpdate()
            Cursor = Cursors.Default
        End Try

    End Sub

End Class
