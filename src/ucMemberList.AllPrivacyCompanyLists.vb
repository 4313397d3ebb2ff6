' Fills three member list views from three stored procedures, and each method follows the same
' path: set the wait cursor, call DBCONN.fnGetExecProcSelect with its tab's filters, then rebuild
' its ListView one row at a time. The All and Privacy queries also read the combos and date ranges
' of the shared frmSearchDetail form, so that form's state must be set before either method runs.
' All three share the form-level fields dt, intWork, intWorkMax, intWorkRate and intMemberKey, and
' apply the same large-result rule: above 2,000 rows the display may be cut to 1,000, depending on
' CONFIG_HEAVY_RESULT_OPTION. Progress goes out through BackgroundWorker1.ReportProgress and is
' measured against ProgressBar1's current value. Sub-items are added in a fixed order for each
' list, so a row's cells must stay in step with that list's column order.
Imports System.Data.SqlClient

Partial Public Class ucMemberList
    Inherits uc00UserControl

    '============================================================================================================================================================
    '= Member List - All (SQL) -- MEMBER SELECT ==========================================================================================================
    '============================================================================================================================================================
    Private Sub UpdateList_MemberListAll()
        ' The main member list: the All tab's filters plus the shared detail search form, with each
        ' member's last sale and last entry.
        Try
            ' The Finally block restores the default cursor even when the query or the fill
            ' throws. Each detail-search date pair below is sent as DBNull when its check box is
            ' off, so that range is left out of the search; when it is on, the picker's start and
            ' end dates are sent. Percent signs are removed from the typed keyword, so a typed %
            ' never reaches the procedure.
            Me.Cursor = Cursors.WaitCursor

            ' The tab has no product filter, so both product keys go as 0. Its one search box
            ' searches every field.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatusAll.fnGetSelectedKey),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameAll)),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupAll)),
                                            New SqlParameter("@MemberTagKey", cboMemberTagAll.fnGetSelectedKey),
                                            New SqlParameter("@AgeRange", RcCode.fnGetComboValue(frmSearchDetail.cboAgeRange)),
                                            New SqlParameter("@Gender", RcCode.fnGetComboValue(frmSearchDetail.cboGender)),
                                            New SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(frmSearchDetail.cboRegReason)),
                                            New SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(frmSearchDetail.cboAdverChannel)),
                                            New SqlParameter("@ProductGroupKey", 0),
                                            New SqlParameter("@ProductKey", 0),
                                            New SqlParameter("@MemberArea", cboMemberAreaAll.fnGetSelectedText),
                                            New SqlParameter("@RegStart", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@RegEnd", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@EndStart", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@EndEnd", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@PayStart", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@PayEnd", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@ReserveStart", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@ReserveEnd", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@CounselStart", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@CounselEnd", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@AttendStart", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@AttendEnd", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@BirthStart", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@BirthEnd", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@EventStart", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@EventEnd", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@SearchKeywordName", ""),
                                            New SqlParameter("@SearchKeywordAll", txtMemberSearchAll.Text.Replace("%", "")))

            ' BeginUpdate holds off redrawing while hundreds of rows are added; the matching
            ' EndUpdate sits in Finally so the list repaints even after an error.
            lvMemberListAll.BeginUpdate()
            lvMemberListAll.Items.Clear()

            ' intWorkMax is the number of rows to show; it starts as every returned row and may be
            ' lowered to 1,000 below.
            intWorkMax = dt.Rows.Count

            If dt.Rows.Count > 2000 Then
                ' Setting 0 asks the user, setting 1 caps without asking, and any other value
                ' shows every row. For example, with 2,500 rows and setting 0, answering No keeps
                ' intWorkMax at 2,500.
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' An empty filter returns every row, sorted by VARS_DEFAULT_SORT, so a cap keeps
                ' the first 1,000 rows in that order rather than in query order.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' The loop stops once intWork reaches intWorkMax. With 2,500 rows capped to
                    ' 1,000, the 1,001st pass lands here, finds 1,000 < 2,500, shows the notice
                    ' and leaves. Without a cap, the loop ends naturally after the last row, and
                    ' this check never fires.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If
                        Exit For
                    End If

                    intWork += 1

                    ' The percentage is measured against the rows actually shown. With a cap of
                    ' 1,000, the 250th row gives 250 / 1000 * 100 = 25.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' Progress is reported only when the whole-number percent differs from the
                    ' bar's current value, or on the last row, so a long list sends about one
                    ' report per percent instead of one per row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' Image index 10 goes with Gender 1, 9 with Gender 0, and 0 with any other
                    ' value.
                    With lvMemberListAll.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' Without this, the per-cell ForeColor and BackColor set below would be
                        ' ignored in favour of the item's own style.
                        .UseItemStyleForSubItems = False
                        ' The Tag carries an RcCode built from the full DataRow, so later handlers
                        ' can reach every column of the row, not just the displayed text.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString

                        ' An empty name shows a grey placeholder. Otherwise the text comes from
                        ' FUNC_MEMBER.fnGetName, and it is greyed when MemberKey is -1.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is stored as an ARGB integer and becomes the cell's
                        ' background.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        Select Case CInt(dr("Gender"))
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        ' The age-range label takes its text colour from the row, as the group
                        ' cell takes its background colour.
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        ' The age is computed from the three birth parts, and the next cells
                        ' format the birthday from the same parts plus LunarTF.
                        .SubItems.Add(RcUserLib.fnCalcAge(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay")))
                        .SubItems.Add(dr("UserName").ToString)
                        ' Both mobile numbers pass VARS_MOBILE_MASK_LIST_TF, so masking in the
                        ' list follows that one setting.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(dr("Email").ToString)
                        .SubItems.Add(dr("CarName").ToString)
                        .SubItems.Add(dr("CarNumber").ToString)
                        .SubItems.Add(RcUserLib.fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), dr("LunarTF")))
                        .SubItems.Add(dr("MemberAddr").ToString)

                        ' The last sale fills five cells. A member with no sale (no PaymentKey)
                        ' gets five blanks so the later columns stay aligned.
                        If Val(dr("PaymentKey").ToString) > 0 Then
                            ' These five cells, in order, are product name, price, pay date, limit
                            ' date and remaining amount.
                            .SubItems.Add(dr("ProductName").ToString)

                            ' The price follows the same menu rights as the term list's price.
                            If VARS_MENU_MEMBER_PAYMENT_TF = True And VARS_MENU_PAYMENT_TF = True Then
                                ' Without both menu rights, the cell is still added as blank, so
                                ' the columns after it stay in place.
                                .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString))
                            Else
                                .SubItems.Add("")
                            End If

                            .SubItems.Add(RcUserLib.fnFormatDate(dr("PayDate")))

                            ' 0: 일반결제, 1: 기간제, 2:쿠폰제, 3:사용량제, 4:대여상품
                            If CInt(Val(dr("ProductType").ToString)) = 0 Then
                                ' Product type 0 has no limit date or remaining amount, so both
                                ' cells are blank.
                                .SubItems.Add("")
                                .SubItems.Add("")
                            Else
                                ' Today's date string is parsed back into today at midnight, so
                                ' only a limit date before today turns red. A limit date of today
                                ' keeps the default colour.
                                If CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                    .SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate"))).ForeColor = Color.OrangeRed
                                Else
                                    .SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate")))
                                End If

                                ' The remaining amount is a count with 회 for type 2, and a time
                                ' for type 3, with the unit chosen by LimitMinuteTF. Other types
                                ' leave the cell blank.
                                If CInt(dr("ProductType")) = 2 Then
                                    .SubItems.Add(dr("RemainCount").ToString & "회")
                                ElseIf CInt(dr("ProductType")) = 3 Then
                                    If CBool(dr("LimitMinuteTF")) Then
                                        .SubItems.Add(dr("RemainTime").ToString & "분")
                                    Else
                                        .SubItems.Add(dr("RemainTime").ToString & "시간")
                                    End If
                                Else
                                    .SubItems.Add("")
                                End If
                            End If
                        Else
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                        End If

                        ' Today's entry shows its time; the last entry shows its date.
                        If IsDate(dr("AttendDate")) AndAlso CDate(dr("AttendDate")).Date = Now.Date Then
                            ' The first attendance cell holds a time only for an entry made today.
                            ' The second cell always holds the date.
                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("AttendDate"), "HH:mm")).ForeColor = Color.DodgerBlue
                        Else
                            .SubItems.Add("")
                        End If
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("AttendDate")))

                        ' The cells from here on follow the last-sale and attendance cells in the
                        ' same fixed column order. Each text colour comes from an ARGB integer
                        ' column.
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("MemberPoint")))
                        .SubItems.Add(dr("RegReason").ToString).ForeColor = Color.FromArgb(dr("RegReasonTextColor"))
                        .SubItems.Add(dr("AdverChannel").ToString).ForeColor = Color.FromArgb(dr("AdverChannelTextColor"))
                        .SubItems.Add(dr("EtcMemo").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                        ' The end date is shown only for members whose EndTF is set; everyone else
                        ' gets a blank cell to keep the column.
                        If dr("EndTF") Then
                            .SubItems.Add(RcUserLib.fnFormatDate(dr("EndDate")))
                        Else
                            .SubItems.Add("")
                        End If

                        ' Re-selects the member that intMemberKey points at, so the current choice
                        ' survives a refresh.
                        If intMemberKey = CInt(dr("MemberKey")) Then
                            .Selected = True
                        End If
                    End With
                Next
            End If

            ' The count uses every returned row, not the displayed ones: 2,500 rows capped to
            ' 1,000 still read 2,500.
            statusMember0.fnClear()
            statusMember0.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

        Catch ex As Exception
            ' Errors are passed to fnErrorReport with the control's text, and whatever rows were
            ' added before the failure stay in the list.
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate and the cursor reset run whether the fill finished, stopped at the cap or
            ' threw.
            lvMemberListAll.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '============================================================================================================================================================
    '= Member List - Privacy (SQL) -- MEMBER SELECT ======================================================================================================
    '============================================================================================================================================================
    Private Sub UpdateList_Privacy()
        ' Members with their consent record and message consents, from the Privacy filters and the
        ' shared detail search form.
        Try
            ' The query takes the tab's own filters plus the consent status combo and every
            ' detail-search date pair; unchecked pairs go as DBNull, as in the All list.
            Me.Cursor = Cursors.WaitCursor

            ' @AgreeStatus is the consent combo's key: -2 for any, -1 undecided, 1 agreed, 0
            ' withdrawn.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_PRIVACY",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatusPrivacy.fnGetSelectedKey),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupPrivacy)),
                                            New SqlParameter("@MemberTagKey", cboMemberTagPrivacy.fnGetSelectedKey),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNamePrivacy)),
                                            New SqlParameter("@AgreeStatus", cboAgreeStatus.fnGetSelectedKey),
                                            New SqlParameter("@AgeRange", RcCode.fnGetComboValue(frmSearchDetail.cboAgeRange)),
                                            New SqlParameter("@Gender", RcCode.fnGetComboValue(frmSearchDetail.cboGender)),
                                            New SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(frmSearchDetail.cboRegReason)),
                                            New SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(frmSearchDetail.cboAdverChannel)),
                                            New SqlParameter("@RegStart", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@RegEnd", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@EndStart", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@EndEnd", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@PayStart", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@PayEnd", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@ReserveStart", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@ReserveEnd", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@CounselStart", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@CounselEnd", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@AttendStart", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@AttendEnd", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@BirthStart", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@BirthEnd", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@EventStart", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetStartDate, DBNull.Value)),
                                            New SqlParameter("@EventEnd", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@SearchKeyword", txtMemberSearchPrivacy.Text.Replace("%", "")))

            ' The list is rebuilt the same way as the All list, including the 2,000-row check and
            ' the 1,000-row cap.
            lvMemberListPrivacy.BeginUpdate()
            lvMemberListPrivacy.Items.Clear()

            intWorkMax = dt.Rows.Count

            If dt.Rows.Count > 2000 Then
                ' Setting 0 asks, setting 1 caps silently, and other values show every row.
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Rows are walked in VARS_DEFAULT_SORT order, so a cap keeps the first 1,000 in
                ' that order.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' The loop stops at the cap, and the notice appears only when rows were
                    ' actually left out.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If
                        Exit For
                    End If

                    intWork += 1

                    ' The percentage is relative to the shown rows: with 1,500 rows and no cap,
                    ' row 300 gives 20.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' Progress is sent only when the whole-number percent moves off the bar's
                    ' value, or on the last row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' The same image indexes as the All list are used: 10 for Gender 1, 9 for
                    ' Gender 0, and 0 otherwise.
                    With lvMemberListPrivacy.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' Per-cell colours below depend on this being off.
                        .UseItemStyleForSubItems = False
                        ' The RcCode in the Tag keeps the row's full data for later handlers.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString

                        ' An empty name gets the grey placeholder; a MemberKey of -1 greys the
                        ' formatted name.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' This list carries the group name with its ARGB background, like the All
                        ' list, but only one mobile number and no birthday or sale columns.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        Select Case CInt(dr("Gender"))
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        ' The single mobile number is masked or not according to
                        ' VARS_MOBILE_MASK_LIST_TF.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))

                        ' A member with no consent record (no value) counts as undecided (-1), as
                        ' in the consent edit form.
                        Select Case IIf(dr("AgreeStatus").ToString.Length = 0, -1, dr("AgreeStatus"))
                            ' A value of 1 shows green and 0 shows red; -1 and any other value
                            ' fall to the grey Case Else.
                            Case 1 : .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen
                            Case 0 : .SubItems.Add("철회").ForeColor = Color.OrangeRed
                            Case Else : .SubItems.Add("미정").ForeColor = Color.Silver
                        End Select

                        ' The consent source, detail, date and the three privacy text columns are
                        ' shown as stored, with only the date formatted.
                        .SubItems.Add(dr("AgreeSource").ToString)
                        .SubItems.Add(dr("AgreeSourceDetail").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("AgreeDate")))
                        .SubItems.Add(dr("PrivacyItem").ToString)
                        .SubItems.Add(dr("PrivacyPurpose").ToString)
                        .SubItems.Add(dr("PrivacyPeriod").ToString)

                        ' The six receive consents, in the column order 문자, 카톡, 메일, 광고문자,
                        ' 광고카톡, 광고메일.
                        For Each strColumn As String In {"SmsTF", "PushTF", "EmailTF", "MarketingTF", "MarketingPushTF", "MarketingEmailTF"}
                            ' Each flag must hold a value CBool accepts. True gives a green cell,
                            ' and anything false gives a red one.
                            If CBool(dr(strColumn)) Then
                                .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("거부").ForeColor = Color.OrangeRed
                            End If
                        Next

                        ' Keeps the member in intMemberKey selected after the refresh.
                        If intMemberKey = CInt(dr("MemberKey")) Then
                            .Selected = True
                        End If
                    End With
                Next
            End If

            ' The label counts every returned row, even when only 1,000 are displayed.
            statusPrivacy.fnClear()
            statusPrivacy.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

        Catch ex As Exception
            ' Errors go to fnErrorReport, and the Finally block still ends the update and resets
            ' the cursor.
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after a normal finish, a cap exit or an exception.
            lvMemberListPrivacy.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '============================================================================================================================================================
    '= Member List - Company (SQL) -- MEMBER SELECT ======================================================================================================
    '============================================================================================================================================================
    Private Sub UpdateList_Company()
        ' Members with the company details kept by CS_MEMBER_COMPANY_INSERT, from the Company
        ' filters. The tab has no count label.
        Try
            ' This query has no detail-search or date parameters: it uses only status, group, tag,
            ' user name and the keyword.
            Me.Cursor = Cursors.WaitCursor

            ' Percent signs are stripped from the keyword before it is sent, as in the other two
            ' lists.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_COMPANY",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatusCompany.fnGetSelectedKey),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupCompany)),
                                            New SqlParameter("@MemberTagKey", cboMemberTagCompany.fnGetSelectedKey),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameCompany)),
                                            New SqlParameter("@SearchKeyword", txtSearchKeywordCompany.Text.Replace("%", "")))

            ' The fill follows the same steps as the other lists: suspend drawing, clear, apply
            ' the large-result rule, then add rows.
            lvMemberListCompany.BeginUpdate()
            lvMemberListCompany.Items.Clear()

            intWorkMax = dt.Rows.Count

            If dt.Rows.Count > 2000 Then
                ' Setting 0 asks the user, setting 1 caps at 1,000 without asking, and other
                ' values show every row.
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Rows are sorted by VARS_DEFAULT_SORT before the cap is applied.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' When the cap is reached, the notice is shown only if rows were left out, and
                    ' then the loop exits.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If
                        Exit For
                    End If

                    intWork += 1

                    ' With 3,000 rows capped to 1,000, row 500 gives 500 / 1000 * 100 = 50.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' The report fires only when the whole-number percent changes or at the last
                    ' row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' Image index 10 goes with Gender 1, 9 with Gender 0, and 0 otherwise.
                    With lvMemberListCompany.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' The cell colours set below take effect only with this off.
                        .UseItemStyleForSubItems = False
                        ' The Tag holds an RcCode built from the row, as in the other lists.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString

                        ' Empty names show the grey placeholder, and MemberKey -1 greys the
                        ' formatted name.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        ' Unlike the All and Privacy lists, this list has no group column, so the
                        ' gender cell comes right after the nickname.
                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)

                        Select Case CInt(dr("Gender"))
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        ' The age-range colour comes from the row's ARGB value.
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        ' Only the member's mobile number passes the list mask flag. The company
                        ' telephone and fax below are formatted without it.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        ' The company columns are copied as stored text, in the list's column
                        ' order.
                        .SubItems.Add(dr("JobName").ToString)
                        .SubItems.Add(dr("CompanyTitle").ToString)
                        .SubItems.Add(dr("CompanyNum").ToString)
                        .SubItems.Add(dr("CompanyOwner").ToString)
                        .SubItems.Add(dr("MajorTask").ToString)
                        .SubItems.Add(dr("JobPart").ToString)
                        .SubItems.Add(dr("JobPosition").ToString)
                        ' The company telephone and fax use fnFormatPhoneNumber without a mask
                        ' argument.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("CompanyTel").ToString))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("CompanyFax").ToString))
                        .SubItems.Add(dr("CompanyAddr").ToString)

                        ' Keeps the member in intMemberKey selected after the refresh.
                        If intMemberKey = CInt(dr("MemberKey")) Then
                            .Selected = True
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            ' Errors are reported through fnErrorReport. This method updates no status label
            ' afterwards.
            fnErrorReport(Me.Text, ex)
        Finally
            ' Drawing resumes and the cursor is reset on every exit path.
            lvMemberListCompany.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
