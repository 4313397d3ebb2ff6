' Loads the member list view on the modify tab from a stored-procedure query. The query's filters
' come from the tab's combos and keyword box and from the detail-search form's checkboxes and date
' pickers. Rows are shown in the default sort order, and the result can be capped at 1,000 rows
' when more than 2,000 come back. Progress goes out through BackgroundWorker1 using the shared
' fields intWork, intWorkMax and intWorkRate, and the query result stays in the shared dt. Each
' row becomes a list item carrying its row in Tag, the row matching intMemberKey is reselected,
' and the status strip shows the total count.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Private Sub UpdateList_MemberAllModify()
        Try
            Cursor = Cursors.WaitCursor

            ' Each date pair is sent only when its checkbox on the detail-search form is ticked,
            ' otherwise as DBNull. IIf evaluates both branches, so the start and end getters run
            ' either way. Percent signs are stripped from the keyword before it is sent.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_DETAIL", New SqlParameter() _
                                            {
                                             New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                             , New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF) _
                                             , New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF) _
                                             , New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                                    , New SqlParameter("@MemberStatus", cboMemberStatusModify.fnGetSelectedKey) _
                                                , New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupModify)) _
                                                    , New SqlParameter("@MemberTagKey", cboMemberTagModify.fnGetSelectedKey) _
                                                , New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameModify)) _
                                                        , New SqlParameter("@AgeRange", RcCode.fnGetComboValue(frmSearchDetail.cboAgeRange)) _
                                                        , New SqlParameter("@Gender", RcCode.fnGetComboValue(frmSearchDetail.cboGender)) _
                                                        , New SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(frmSearchDetail.cboRegReason)) _
                                                    , New SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(frmSearchDetail.cboAdverChannel)) _
                                                        , New SqlParameter("@RegStart", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@RegEnd", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@EndStart", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@EndEnd", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@PayStart", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@PayEnd", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@ReserveStart", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@ReserveEnd", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@CounselStart", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@CounselEnd", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@AttendStart", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@AttendEnd", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@BirthStart", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@BirthEnd", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetEndDate, DBNull.Value)) _
                                                        , New SqlParameter("@EventStart", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetStartDate, DBNull.Value)) _
                                                        , New SqlParameter("@EventEnd", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetEndDate, DBNull.Value)) _
                                             , New SqlParameter("@SearchKeyword", txtMemberSearchModify.Text.Replace("%", "")) _
                                            })

            ' Repainting is suspended while the list is cleared and refilled, and EndUpdate in
            ' Finally resumes it.
            lvMemberListModify.BeginUpdate()
            lvMemberListModify.Items.Clear()

            Dim strSaved As String = ""
            ' By default every row is shown. Above 2,000 rows the setting decides: 0 asks the user
            ' and caps at 1,000 on Yes, 1 always caps, and any other value shows all rows. For
            ' example, 2,500 rows with option 1 gives intWorkMax 1000.
            intWorkMax = dt.Rows.Count
            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If FUNC_MSGBOX.ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." + ControlChars.NewLine +
                                        "일부 검색 결과만 표시할까요?", vbYesNo Or vbQuestion) = DialogResult.Yes Then intWorkMax = 1000
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Select with an empty filter returns every row, ordered by the default sort, so a
                ' cap keeps the first 1,000 rows in that order.
                For Each dr As DataRow In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    ' The cap is checked before intWork is advanced, and intWork counts up from
                    ' whatever value it holds on entry. The notice appears only when rows were
                    ' actually left out.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            FUNC_MSGBOX.ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If
                        Exit For
                    End If
                    intWork += 1
                    ' The rate is a percentage of the rows that will be shown. For example, the
                    ' 250th of 1,000 rows gives 25.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100
                    ' Progress is reported only when the whole percentage changes or on the last
                    ' row, which keeps calls to ReportProgress few.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' The image index follows gender: 10 for 1, 9 for 0 and 0 for any other value.
                    ' The item's text is replaced with the member number just below.
                    With lvMemberListModify.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' Without this, the per-cell colors set below would be overridden by the
                        ' item's style.
                        .UseItemStyleForSubItems = False
                        ' The item keeps its source DataRow, wrapped in an RcCode.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString
                        If dr("MemberName").ToString.Length > 0 Then
                            ' Names of rows whose MemberKey is -1 are drawn light gray.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            ' An empty name still adds a placeholder cell, so every later column
                            ' stays aligned with its header.
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is read as an ARGB integer for the group cell's
                        ' background.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ' Gender 1 and 0 get their own label and color, and every other value
                        ' falls to a silver placeholder.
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

                        ' Only the two mobile columns use the masking flag. Phone and fax numbers
                        ' are formatted without it.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("TelNum").ToString))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("FaxNum").ToString))
                        .SubItems.Add(dr("TelMemo").ToString)
                        .SubItems.Add(dr("MemberAddr").ToString)
                        .SubItems.Add(dr("Email").ToString)
                        .SubItems.Add(dr("Homepage").ToString)
                        .SubItems.Add(dr("CarName").ToString)
                        .SubItems.Add(dr("CarNumber").ToString)

                        .SubItems.Add(RcUserLib.fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), dr("LunarTF")))
                        ' The account cell joins bank, account number and owner with spaces and
                        ' trims the ends. A nickname is then prefixed in parentheses. For example,
                        ' nickname N, bank A, number 123 and owner B give "(N) A 123 B".
                        strSaved = (dr("BankName").ToString _
                                     & " " & dr("AccountNumber").ToString _
                                     & " " & dr("BankOwner").ToString).Trim
                        If dr("BankNickname").ToString.Length > 0 Then
                            strSaved = "(" & dr("BankNickname").ToString & ") " & strSaved
                        End If
                        .SubItems.Add(strSaved)

                        .SubItems.Add(dr("CardNumber").ToString)
                        .SubItems.Add(dr("EtcInfo1").ToString)
                        .SubItems.Add(dr("EtcInfo2").ToString)

                        .SubItems.Add(RcUserLib.fnFormatComma(dr("MemberPoint")))

                        .SubItems.Add(dr("RegReason").ToString).ForeColor = Color.FromArgb(dr("RegReasonTextColor"))
                        .SubItems.Add(dr("AdverChannel").ToString).ForeColor = Color.FromArgb(dr("AdverChannelTextColor"))
                        .SubItems.Add(dr("EtcMemo").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate").ToString))

                        ' Rows not flagged EndTF still get an empty cell, so the column count
                        ' stays the same for every item.
                        If dr("EndTF") Then
                            .SubItems.Add(RcUserLib.fnFormatDate(dr("EndDate").ToString))
                        Else
                            .SubItems.Add("")
                        End If

                        ' The member chosen before the refresh is selected again if it appears
                        ' among the added rows.
                        If intMemberKey = CInt(dr("MemberKey")) Then .Selected = True
                    End With

                Next
            End If

            ' The status text counts every returned row, not only the rows shown after a cap.
            stMember.fnClear()
            stMember.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")
        Catch ex As Exception
            ' Errors are reported with the control's Text as context, and the list keeps whatever
            ' items were added before the failure.
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvMemberListModify.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
