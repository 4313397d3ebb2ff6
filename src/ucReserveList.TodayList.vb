' Refreshes the reservation list for the chosen period. It runs the CS_MEMBER_RESERVE_SELECT
' procedure with the login and shop context plus the Today filter controls, and adds one ListView
' row per returned reservation. While filling rows it counts reservations by status for the status
' strip and builds a plain-text summary in strReserveText. dt and strReserveText are not declared
' here, so their values remain after the call. Any exception is passed to fnErrorReport, and the
' Finally block always ends the list update and restores the cursor.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class ucReserveList
    Inherits uc00UserControl


    ''' <summary>
    ''' Takes no arguments and reads every filter from the Today controls: type, status, room,
    ''' reserving user name and the date range.
    ''' </summary>
    Private Sub UpdateList_Today()

        Try

            ' Shows the wait cursor during the query and refill; the Finally block puts the
            ' default cursor back.
            Me.Cursor = Cursors.WaitCursor

            'DB에서 데이터 가져오기
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                   New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                   New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                   New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                   New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                   New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                     New SqlParameter("@ReserveTypeKey", cboReserveTypeToday.fnGetSelectedKey),
                                                     New SqlParameter("@ReserveStatus", RiverControl.RcCode.fnGetComboValue(cboReserveStatusToday)),
                                                     New SqlParameter("@ReserveRoomKey", cboReserveRoomNameToday.fnGetSelectedKey),
                                                     New SqlParameter("@ReserveUserName", RiverControl.RcCode.fnGetComboTextValue(cboReserveUserNameToday)),
                                                     New SqlParameter("@StartDate", dtpReserveDateToday.fnGetStartDate),
                                                     New SqlParameter("@EndDate", dtpReserveDateToday.fnGetEndDate)
                    )


            'Listview 업데이트 시작
            lvReserveToday.BeginUpdate()
            ' Clears the old rows so each call rebuilds the list. If the query returns no rows,
            ' the list stays empty and every tally shows zero.
            lvReserveToday.Items.Clear()


            '초기화
            Dim nCntReserve As Integer = 0
            ' nCntFinish counts only active reservations whose start time has already passed, not
            ' a stored finished status.
            Dim nCntFinish As Integer = 0
            Dim nCntCancel As Integer = 0
            Dim nCntNoPay As Integer = 0

            ' Counts summary entries up to 60, then goes once to 61 after the limit notice is
            ' appended, so the notice is written only once.
            Dim nSummaryLine As Integer = 0

            ' Resets the summary so text from an earlier refresh never carries over.
            strReserveText = ""


            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    '성별
                    With lvReserveToday.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' The item above uses image index 10 for Gender 1, 9 for Gender 0 and 0
                        ' otherwise. This flag must be False, or the per-column colors set below
                        ' are ignored in favour of the row style.
                        .UseItemStyleForSubItems = False
                        ' Keeps the source DataRow with the item, wrapped in an RcCode.
                        .Tag = New RiverControl.RcCode("", dr)

                        '2019.12.02 시간~추가
                        If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And dr("ReserveDate") <> dr("ReserveEnd") Then
                            ' Shows the start and end times only when the end-time option is on
                            ' and the end differs from the start; otherwise only the start is
                            ' shown.
                            .Text = RiverControl.RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & "~" & RiverControl.RcUserLib.fnFormatDateTime(dr("ReserveEnd"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)
                        Else
                            .Text = RiverControl.RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)
                        End If


                        ' ReserveTypeBackColor holds an integer ARGB value that colors only this
                        ' cell.
                        .SubItems.Add(dr("ReserveTypeName").ToString).BackColor = Color.FromArgb(dr("ReserveTypeBackColor"))

                        Select Case dr("ReserveStatus").ToString
                            Case "예약중", "요청"
                                ' An active status ("예약중" or "요청") with a past start is shown as
                                ' gray "완료" and counted as finished. For example, a 09:00 booking
                                ' viewed at 10:00 shows "완료", while a 15:00 booking shows its
                                ' status in green and counts as reserved.
                                If dr("ReserveDate") < Now Then
                                    .SubItems.Add("완료").ForeColor = Color.Gray
                                    nCntFinish += 1
                                Else
                                    .SubItems.Add(dr("ReserveStatus").ToString).ForeColor = Color.MediumSeaGreen
                                    nCntReserve += 1
                                End If

                            Case "부도"
                                ' Shows gold text on a black background, using the row's font.
                                .SubItems.Add("부도", Color.Gold, Color.Black, .Font)
                                nCntNoPay += 1

                            Case "취소"
                                .SubItems.Add("취소").ForeColor = Color.OrangeRed
                                nCntCancel += 1

                            Case Else
                                ' Other statuses are shown as stored and counted in no tally, so
                                ' the four tallies can add up to less than the total row count.
                                .SubItems.Add(dr("ReserveStatus").ToString)

                        End Select

                        .SubItems.Add(dr("MemberNo").ToString)

                        If dr("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 is drawn light gray; an empty name shows "(모름)"
                            ' instead.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If


                        .SubItems.Add(dr("NickName").ToString)

                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        .SubItems.Add(dr("ReserveRoomName").ToString)

                        ' A product text on the reservation takes priority over the linked
                        ' ProductName.
                        If dr("ReserveProduct").ToString.Length > 0 Then
                            .SubItems.Add(dr("ReserveProduct").ToString)
                        Else
                            .SubItems.Add(dr("ProductName").ToString)
                        End If

                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("ReserveProductPrice").ToString))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("ReservePayPrice").ToString)).ForeColor = Color.OrangeRed

                        .SubItems.Add(dr("GuestCount").ToString)

                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("ReserveMoney").ToString))

                        .SubItems.Add(dr("RequestMent").ToString)
                        .SubItems.Add(dr("EtcMemo").ToString)
                        .SubItems.Add(dr("ReserveUserName").ToString)

                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(dr("RegDate"), "MM-dd HH:mm"))

                    End With

                    ' Only the first 60 rows are written to the summary, but every row still
                    ' appears in the list.
                    If nSummaryLine < 60 Then
                        nSummaryLine += 1
                        strReserveText += nSummaryLine & "." & vbCrLf
                        strReserveText += RiverControl.RcUserLib.fnFormatDate(dr("ReserveDate")) & vbCrLf
                        If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And dr("ReserveDate") <> dr("ReserveEnd") Then
                            strReserveText += RiverControl.RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & "~" & RiverControl.RcUserLib.fnFormatDateTime(dr("ReserveEnd"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        Else
                            strReserveText += RiverControl.RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        End If

                        If dr("MemberName").ToString.Length > 0 Then
                            strReserveText += FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")) & " " & RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) & vbCrLf
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            strReserveText += "(모름)" & " " & RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) & vbCrLf
                        End If

                        strReserveText += "----------------" & vbCrLf
                        ' Each part present is followed by " / ". Guest count is compared as a
                        ' number, so zero guests are left out.
                        If dr("GuestCount") > 0 Then
                            strReserveText += dr("GuestCount").ToString & "명 / "
                        End If

                        If dr("ReserveRoomName").ToString.Length > 0 Then
                            strReserveText += dr("ReserveRoomName").ToString & " / "
                        End If

                        If dr("ReserveProduct").ToString.Length > 0 Then
                            strReserveText += dr("ReserveProduct").ToString & " / "
                        End If

                        ' Removes the trailing " / " from the last part, so "3명 / A룸 / " becomes
                        ' "3명 / A룸". Trim works on the whole summary, but at this point the end of
                        ' the summary is the current entry.
                        strReserveText = strReserveText.Trim.TrimEnd("/").Trim
                        strReserveText += vbCrLf

                        If dr("RequestMent").ToString.Length > 0 Then
                            strReserveText += "----------------" & vbCrLf
                            strReserveText += dr("RequestMent").ToString & vbCrLf
                        End If

                        ' Blank lines separate one entry from the next.
                        strReserveText += vbCrLf & vbCrLf
                    ElseIf nSummaryLine = 60 Then
                        ' Appended after the 60th entry and only once, because the counter then
                        ' moves to 61.
                        strReserveText += "*예약 요약은 최대 60건까지만 표시됩니다."
                        nSummaryLine += 1
                    End If


                Next
            End If


            stReserveToday.fnClear()
            ' The first field shows the total number of rows; the others show the four status
            ' tallies with thousands separators.
            stReserveToday.fnSetText1(dt.Rows.Count & "건")
            stReserveToday.fnSetText2("예약 " & RiverControl.RcUserLib.fnFormatComma(nCntReserve.ToString) & "건")
            stReserveToday.fnSetText3("완료 " & RiverControl.RcUserLib.fnFormatComma(nCntFinish.ToString) & "건")
            stReserveToday.fnSetText4("취소 " & RiverControl.RcUserLib.fnFormatComma(nCntCancel.ToString) & "건")
            stReserveToday.fnSetText5("부도 " & RiverControl.RcUserLib.fnFormatComma(nCntNoPay.ToString) & "건")

        Catch ex As Exception
            ' Reports the error under this control's Text and does not rethrow it, so the list may
            ' be left partly filled.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            ' Runs after success or failure, so the ListView always resumes redrawing.
            lvReserveToday.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
