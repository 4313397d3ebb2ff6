' Loads the member reservations that match the current filter controls, fills lvReserveMemberList
' with one colored row per reservation, and builds a plain-text summary in strReserveText. The
' stored procedure result lands in the shared dt field and is then walked once. That single pass
' drives three outputs at the same time: the list rows, the per-status counters and the summary
' text. While rows are added, progress is reported through BackgroundWorker1, and when the pass
' ends the totals are written to stReserveList.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucReserveList
    Inherits uc00UserControl

    Private Sub UpdateList_List()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Every filter comes from the controls at call time: the type, status, room and user
            ' combos, the date range from dtpReserveDate2, and the keyword box. The login and shop
            ' values passed alongside them scope the rows the procedure returns.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@ReserveTypeKey", cboReserveTypeList.fnGetSelectedKey),
                                            New SqlParameter("@ReserveStatus", RcCode.fnGetComboValue(cboReserveStatusList)),
                                            New SqlParameter("@ReserveRoomKey", cboReserveRoomNameList.fnGetSelectedKey),
                                            New SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboReserveUserNameList)),
                                            New SqlParameter("@StartDate", dtpReserveDate2.fnGetStartDate),
                                            New SqlParameter("@EndDate", dtpReserveDate2.fnGetEndDate),
                                            New SqlParameter("@SearchKeyword", txtReserveKeyword.Text))
            '--------------------------------------
            With lvReserveMemberList
                ' BeginUpdate suspends repainting while rows are added. The matching EndUpdate
                ' sits in the Finally block, so drawing resumes even when a row throws part-way
                ' through.
                .BeginUpdate()
                .Items.Clear()
                .CheckBoxes = False
                .MultiSelect = False
            End With
            '--------------------------------------
            Dim inReserveCount As Integer = 0
            Dim inCompleteCount As Integer = 0
            Dim inCancelCount As Integer = 0
            Dim inNonPaymentCount As Integer = 0
            Dim inTextRowCount As Integer = 0
            '--------------------------------------
            strReserveText = ""
            '--------------------------------------
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    ' The rate is a percentage of rows processed. For example, with intWork at 3
                    ' and 8 rows, it is 3 / 8 * 100 = 37.5.
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' A report is sent only when the floored rate differs from the bar's current
                    ' value, or on the last row. Rows that leave the whole percent unchanged (37.5
                    ' against a bar at 37) are skipped, and the final 100 is always sent.
                    If intWork = dt.Rows.Count Or Not Math.Floor(intWorkRate) = ProgressBar1.Value Then
                        Me.BackgroundWorker1.ReportProgress(intWorkRate)
                    End If
                    '-----------------------------------------------------------------------------------------------------
                    With lvReserveMemberList.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' This must be False, or the per-cell ForeColor and BackColor set below
                        ' would be ignored in favor of the item's own style.
                        .UseItemStyleForSubItems = False
                        ' The Tag keeps the whole source row with the item, so later handlers can
                        ' read fields that are not shown as columns.
                        .Tag = New RcCode("", dr)

                        .Text = RcUserLib.fnFormatDate(dr("ReserveDate"))
                        ' The order of the SubItems.Add calls decides which column each value
                        ' lands in. Inserting or removing one shifts every later column.
                        .SubItems.Add(RcUserLib.fnFormatWeekday(dr("ReserveDate"))).ForeColor = RcUserLib.fnFormatWeekdayColor(dr("ReserveDate"), False)

                        ' The range form is used only when the end-time option is on and the end
                        ' differs from the start. Otherwise only the start time is shown.
                        If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And dr("ReserveDate") <> dr("ReserveEnd") Then
                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & "~" & RcUserLib.fnFormatDateTime(dr("ReserveEnd"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT))
                        End If

                        ' The type cell's background comes from the ARGB integer stored with the
                        ' reservation type.
                        .SubItems.Add(dr("ReserveTypeName").ToString).BackColor = Color.FromArgb(dr("ReserveTypeBackColor"))

                        Select Case dr("ReserveStatus").ToString
                            Case "예약중", "요청"
                                ' A pending status ("예약중" or "요청") whose start time has already
                                ' passed is displayed as "완료" and counted as complete rather than
                                ' as a reservation.
                                If dr("ReserveDate") < Now Then
                                    .SubItems.Add("완료").ForeColor = Color.Gray
                                    inCompleteCount += 1
                                Else
                                    .SubItems.Add(dr("ReserveStatus").ToString).ForeColor = Color.MediumSeaGreen
                                    inReserveCount += 1
                                End If
                            Case "부도"
                                ' This overload sets text, foreground, background and font
                                ' together, giving the "부도" status its highlighted cell.
                                .SubItems.Add("부도", Color.Gold, Color.Black, .Font)
                                inNonPaymentCount += 1
                            Case "취소"
                                .SubItems.Add("취소").ForeColor = Color.OrangeRed
                                inCancelCount += 1
                            Case Else
                                ' Statuses not listed above are shown as-is and feed no counter.
                                ' The four counters can therefore sum to less than the row total.
                                .SubItems.Add(dr("ReserveStatus").ToString)
                        End Select

                        .SubItems.Add(dr("MemberNo").ToString)

                        If dr("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 draws the name in light gray instead of black.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("NickName").ToString)

                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        .SubItems.Add(dr("ReserveRoomName").ToString)

                        ' A product text typed on the reservation takes priority. The catalog
                        ' ProductName is used only when it is empty.
                        If dr("ReserveProduct").ToString.Length > 0 Then
                            .SubItems.Add(dr("ReserveProduct").ToString)
                        Else
                            .SubItems.Add(dr("ProductName").ToString)
                        End If

                        .SubItems.Add(RcUserLib.fnFormatComma(dr("ReserveProductPrice").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("ReservePayPrice").ToString)).ForeColor = Color.OrangeRed

                        .SubItems.Add(dr("GuestCount").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("ReserveMoney").ToString))

                        .SubItems.Add(dr("RequestMent").ToString)
                        .SubItems.Add(dr("EtcMemo").ToString)

                        .SubItems.Add(dr("ReserveUserName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "MM-dd HH:mm"))
                        .SubItems.Add(dr("CancelReasonText").ToString)

                        ' OutTF is checked before MobileTF, so a row with both flags set gets the
                        ' OutTF label.
                        If dr("OutTF") Then
                            .SubItems.Add("비타홈 접수").ForeColor = Color.OrangeRed
                        ElseIf dr("MobileTF") Then
                            .SubItems.Add("모바일 등록").ForeColor = Color.DodgerBlue
                        Else
                            .SubItems.Add("관리자 등록").ForeColor = Color.MediumSeaGreen
                        End If
                    End With
                    '-----------------------------------------------------------------------------------------------------
                    If inTextRowCount < 60 Then
                        '-----------------------------------------------------------------------------------------------------
                        inTextRowCount += 1
                        '-----------------------------------------------------------------------------------------------------
                        strReserveText &= inTextRowCount & "." & vbCrLf
                        strReserveText &= RcUserLib.fnFormatDate(dr("ReserveDate")) & vbCrLf
                        If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And dr("ReserveDate") <> dr("ReserveEnd") Then
                            strReserveText &= RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & "~" & RcUserLib.fnFormatDateTime(dr("ReserveEnd"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        Else
                            strReserveText &= RcUserLib.fnFormatDateTime(dr("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & vbCrLf
                        End If
                        If dr("MemberName").ToString.Length > 0 Then
                            strReserveText &= FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")) & " " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) & vbCrLf
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            strReserveText &= "(모름)" & " " & RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) & vbCrLf
                        End If
                        strReserveText &= "----------------" & vbCrLf
                        ' The detail line joins guest count, room and product with " / ", and each
                        ' part is added only when present.
                        If dr("GuestCount") > 0 Then
                            strReserveText &= dr("GuestCount").ToString & "명 / "
                        End If
                        If dr("ReserveRoomName").ToString.Length > 0 Then
                            strReserveText &= dr("ReserveRoomName").ToString & " / "
                        End If
                        If dr("ReserveProduct").ToString.Length > 0 Then
                            strReserveText &= dr("ReserveProduct").ToString & " / "
                        End If
                        ' This strips the trailing separator from the detail line. For example,
                        ' "3명 / Room A / " is trimmed to "3명 / Room A /", TrimEnd removes the
                        ' slash, and the final Trim leaves "3명 / Room A". With no parts present,
                        ' it simply trims the trailing line break after the dashes, which the next
                        ' line restores.
                        strReserveText = CStr(strReserveText.Trim.TrimEnd("/")).Trim
                        strReserveText &= vbCrLf
                        If dr("RequestMent").ToString.Length > 0 Then
                            strReserveText &= "----------------" & vbCrLf
                            strReserveText &= dr("RequestMent").ToString & vbCrLf
                        End If
                        strReserveText &= vbCrLf & vbCrLf
                    ElseIf inTextRowCount = 60 Then
                        strReserveText &= "*예약 요약은 최대 60건까지만 표시됩니다."
                        inTextRowCount += 1
                    End If
                    '-----------------------------------------------------------------------------------------------------
                Next
            End If
            '--------------------------------------
            stReserveList.fnClear()
            ' The first figure is the full row count, including rows whose status fed no counter.
            stReserveList.fnSetText1(dt.Rows.Count & "건")
            stReserveList.fnSetText2("예약 " & RcUserLib.fnFormatComma(inReserveCount.ToString) & "건")
            stReserveList.fnSetText3("완료 " & RcUserLib.fnFormatComma(inCompleteCount.ToString) & "건")
            stReserveList.fnSetText4("취소 " & RcUserLib.fnFormatComma(inCancelCount.ToString) & "건")
            stReserveList.fnSetText5("부도 " & RcUserLib.fnFormatComma(inNonPaymentCount.ToString) & "건")
        Catch ex As Exception
            ' On failure the error is reported and the list keeps whatever rows were added before
            ' the exception. The status strip keeps the values it held before, because fnClear
            ' only runs after the row loop completes.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvReserveMemberList.EndUpdate()
            ' The wait cursor set at the start is always restored, even after an error.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
