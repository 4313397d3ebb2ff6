' Fills two list views on the member-counsel control from stored procedures. One lists counseling
' records matching the counseling filters, and the other lists members with reserved counseling
' matching the reserve filters. Both methods load the query result into the shared dt field and
' rebuild their list view between BeginUpdate and EndUpdate. They report per-row progress through
' BackgroundWorker1 using the shared intWork and intWorkRate fields, then write a row count to a
' status strip. The counseling method also builds strReserveText, a plain-text digest of the
' records, and enables its text button only when there are at most 100 rows.
Imports RiverControl
Partial Public Class ucCounselList
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds lvCounselCounseling from CS_MEMBER_COUNSEL_SELECT and regenerates the text digest
    ''' in strReserveText. Any exception goes to FUNC_COMMON.fnErrorReport, and the Finally block
    ''' closes the list update and restores the cursor.
    ''' </summary>
    Private Sub UpdateList_Counseling()
        Try

            Cursor = Cursors.WaitCursor
            ' The member filter comes from the Tag of btnKeywordSearchMember2, not from a text
            ' box. @StatusDoing is always sent as 1 and @MobileTF as 0, so only the combos, the
            ' date range and the keyword vary between calls.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT", {
                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                        New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                        New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                        New SqlClient.SqlParameter("@MemberKey", btnKeywordSearchMember2.Tag),
                                                        New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroup2)),
                                                        New SqlClient.SqlParameter("@StatusDoing", 1),
                                                        New SqlClient.SqlParameter("@CounselDivName", RcCode.fnGetComboTextValue(cboCounselDiv2)),
                                                        New SqlClient.SqlParameter("@CounselMethod", RcCode.fnGetComboTextValue(cboCounselMethod2)),
                                                        New SqlClient.SqlParameter("@CounselUserName", RcCode.fnGetComboTextValue(cboCounselUserName2)),
                                                        New SqlClient.SqlParameter("@StartDate", dtpCounselDate2.fnGetStartDate),
                                                        New SqlClient.SqlParameter("@EndDate", dtpCounselDate2.fnGetEndDate),
                                                        New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword2.Text),
                                                        New SqlClient.SqlParameter("@MobileTF", 0)
                                                        })

            ' BeginUpdate suspends redrawing while every row is re-added; the matching EndUpdate
            ' sits in Finally, so the list is redrawn even when the query or a row fails.
            lvCounselCounseling.BeginUpdate()
            lvCounselCounseling.Items.Clear()

            Dim i As Integer = 0

            ' Cleared before the loop so the digest describes only this query's rows; with zero
            ' rows it stays empty.
            strReserveText = ""

            If dt.Rows.Count > 0 Then


                For Each dr As DataRow In dt.Rows
                    ' intWork is only incremented here, never reset, so the computed rate starts
                    ' from whatever value the field holds on entry.
                    intWork += 1

                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Progress is reported on the last row or when the floored rate differs from
                    ' the bar's current value. For example, with 3 rows the rates are 33.3, 66.7
                    ' and 100, so each step reports once instead of flooding the worker on large
                    ' result sets.
                    If (intWork = dt.Rows.Count) Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index follows Gender: 1 gives 10, 0 gives 9, and any other value
                    ' gives 0. The same Gender values drive the text cell added below.
                    With lvCounselCounseling.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' Attaches an RcCode built from the whole DataRow, so handlers elsewhere
                        ' can reach the row's fields from the selected item.
                        .Tag = New RcCode("", dr)

                        .Text = dr("MemberNo").ToString

                        If dr("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 renders the name in light gray; an empty
                            ' MemberName shows the "(모름)" placeholder instead of calling
                            ' fnGetName.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName")))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is read as an ARGB integer and colors only this cell,
                        ' which works because UseItemStyleForSubItems was turned off above.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        Select Case CInt(dr("Gender"))
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        ' Status text picks a color per value. Both "접수" and "접수완료" display as
                        ' "접수", and only these listed values add a status cell.
                        Select Case dr("CounselStatus").ToString
                            Case "요청"
                                .SubItems.Add("요청").ForeColor = Color.DodgerBlue
                            Case "접수", "접수완료"
                                .SubItems.Add("접수").ForeColor = Color.OrangeRed
                            Case "처리중"
                                .SubItems.Add("처리중").ForeColor = Color.MediumSeaGreen
                            Case "처리완료"
                                .SubItems.Add("처리완료").ForeColor = Color.Gray
                            Case "취소"
                                .SubItems.Add("취소").ForeColor = Color.Gray
                        End Select

                        .SubItems.Add(dr("CounselDivName").ToString)
                        .SubItems.Add(dr("CounselMethod").ToString)

                        .SubItems.Add(dr("CounselContents").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr("RegDate")), "yyyy-MM-dd HH:mm"))

                        If CBool(dr("ImportantTF")) Then
                            .SubItems.Add("중요").ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add("")
                        End If

                        .SubItems.Add(dr("CounselUserName").ToString)
                        ' CounselReserve is formatted only when CounselTF is true; otherwise an
                        ' empty cell keeps the later columns in place.
                        If CBool(dr("CounselTF")) Then
                            .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr("CounselReserve")), "yyyy-MM-dd HH:mm"))
                        Else
                            .SubItems.Add("")
                        End If

                    End With

                    ' The digest is built only for result sets of at most 100 rows, matching the
                    ' rule that enables btnCounselTextCounselling below. Each entry holds a
                    ' sequence number, the time, name and phone, the status, division / method /
                    ' counselor, the contents, and the solution when present.
                    If dt.Rows.Count <= 100 Then


                        i += 1
                        strReserveText &= i & "." & vbCrLf

                        strReserveText &= RcUserLib.fnFormatDateTime(CDate(dr("RegDate")), "yyyy-MM-dd HH:mm") & vbCrLf

                        If dr("MemberName").ToString.Length > 0 Then
                            strReserveText &= FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName"))) & " " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) & vbCrLf
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            strReserveText &= "(모름)" & " " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) & vbCrLf
                        End If

                        strReserveText &= "----------------" & vbCrLf

                        strReserveText &= dr("CounselStatus").ToString & vbCrLf

                        strReserveText &= dr("CounselDivName").ToString & " / "
                        strReserveText &= dr("CounselMethod").ToString & " / "

                        strReserveText &= dr("CounselUserName").ToString & vbCrLf

                        strReserveText &= "----------------" & vbCrLf

                        strReserveText &= dr("CounselContents").ToString & vbCrLf

                        If dr("CounselSolution").ToString.Length > 0 Then
                            strReserveText &= "----------------" & vbCrLf

                            strReserveText &= dr("CounselSolution").ToString & vbCrLf
                        End If


                        ' After each entry, the whole string is trimmed of outer whitespace and
                        ' trailing slashes, then two line breaks are appended. As a result, every
                        ' entry ends with exactly one blank line before the next.
                        strReserveText = strReserveText.Trim.TrimEnd("/").Trim
                        strReserveText &= vbCrLf & vbCrLf
                    End If

                Next

            End If

            ' This test uses the same row limit as the digest, so the text button is never enabled
            ' for a partial digest.
            If dt.Rows.Count <= 100 Then
                btnCounselTextCounselling.Enabled = True
            Else
                btnCounselTextCounselling.Enabled = False
            End If


            stCounseling.fnClear()
            ' The count is comma-formatted by fnFormatComma, so 1234 rows display as 1,234 with
            ' the "건" suffix.
            stCounseling.fnSetText1(RcUserLib.fnFormatComma(dt.Rows.Count) & "건")


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs even after an exception, which keeps the list view from staying
            ' frozen.
            lvCounselCounseling.EndUpdate()
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvReserveCounsel from CS_MEMBER_SELECT_RESERVECOUNSEL using the reserve tab's
    ''' group, date range and keyword filters. It shares dt, the progress counters and the error
    ''' handling pattern of UpdateList_Counseling.
    ''' </summary>
    Private Sub UpdateList_CounselReserve()

        Try

            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_RESERVECOUNSEL", {
                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                        New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                        New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                        New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboReserveMemberGroup)),
                                                        New SqlClient.SqlParameter("@StartDate", dtpReserveCounselDate.fnGetStartDate),
                                                        New SqlClient.SqlParameter("@EndDate", dtpReserveCounselDate.fnGetEndDate),
                                                        New SqlClient.SqlParameter("@SearchKeyword", txtReserveSearchKeyword.Text)
                                                        })

            lvReserveCounsel.BeginUpdate()
            lvReserveCounsel.Items.Clear()

            ' The status strip is cleared before the rows load, so a failed query leaves it empty
            ' rather than showing a stale count.
            stReserveCounsel.fnClear()

            If dt.Rows.Count > 0 Then


                For Each dr As DataRow In dt.Rows
                    intWork += 1

                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If (intWork = dt.Rows.Count) Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    ' Every reserve item uses image index 0, regardless of gender.
                    With lvReserveCounsel.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("MemberNo").ToString
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName")))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)

                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        Select Case CInt(dr("Gender"))
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        .SubItems.Add(dr("UserName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        ' A LastCounselKey of 0 adds two empty cells in place of the division and
                        ' last counsel date. This keeps the reserve date in the same column for
                        ' every row.
                        If dr("LastCounselKey") = 0 Then
                            .SubItems.Add("")
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(dr("CounselDivName").ToString)
                            .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr("LastCounselDate")), "yyyy-MM-dd HH:mm"))

                        End If
                        .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr("CounselReserve")), "yyyy-MM-dd HH:mm"))

                    End With
                Next

            End If
            ' The count is shown as members ("회원 … 명") rather than records, since each row here is
            ' one member with a reservation.
            stReserveCounsel.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvReserveCounsel.EndUpdate()
            Cursor = Cursors.Default
        End Try

    End Sub

End Class
