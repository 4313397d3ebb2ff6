' Fills two list views on the SMS control from stored procedures: one lists members matching the
' search filters and one lists coupons registered in a date range. The member query builds its
' parameters from this control's combo boxes and from the detail search form. Rows are added to
' the lists while progress goes to BackgroundWorker1. Both methods reuse the shared dt, intWork
' and intWorkRate fields. Changing tabs saves the chosen tab and refreshes the lists, but only
' when the member count is small.
Imports RiverControl

Partial Public Class ucSms
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Switching tabs clears the remembered member key and stores the selected tab's name so it can
    ''' be reopened later; the automatic refresh through update_list is skipped once
    ''' VARS_MEMBER_COUNT reaches 1000.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        intMemberKey = 0
        My.Settings.DEFAULT_TAB_MSG = TabControl1.SelectedTab.Name
        If VARS_MEMBER_COUNT < 1000 Then update_list()
    End Sub
    ''' <summary>
    ''' Runs CS_MEMBER_SELECT_LIST_DETAIL with every search filter, then rebuilds lvSmsMember from
    ''' the result, optionally capping the rows shown at 1000.
    ''' </summary>
    Private Sub UpdateList_Member()
        Try
            Cursor = Cursors.WaitCursor
            ' Each date range is sent only when its checkbox is ticked, otherwise both bounds go
            ' as DBNull; the marketing filter goes to the SMS or push parameter depending on
            ' fnSetMsgDiv, with -1 on the other one; percent signs are stripped from the keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_DETAIL", {
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@MemberStatus", cboMemberStatus.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroup)),
                                            New SqlClient.SqlParameter("@MemberTagKey", cboMemberTag.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserName)),
                                            New SqlClient.SqlParameter("@AgeRange", RcCode.fnGetComboValue(frmSearchDetail.cboAgeRange)),
                                            New SqlClient.SqlParameter("@Gender", RcCode.fnGetComboValue(frmSearchDetail.cboGender)),
                                            New SqlClient.SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(frmSearchDetail.cboRegReason)),
                                            New SqlClient.SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(frmSearchDetail.cboAdverChannel)),
                                            New SqlClient.SqlParameter("@RegStart", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@RegEnd", IIf(frmSearchDetail.chkRegDateTF.Checked, frmSearchDetail.dtpRegDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@EndStart", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@EndEnd", IIf(frmSearchDetail.chkEndDateTF.Checked, frmSearchDetail.dtpEndDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@PayStart", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@PayEnd", IIf(frmSearchDetail.chkPayDateTF.Checked, frmSearchDetail.dtpPayDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@ReserveStart", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@ReserveEnd", IIf(frmSearchDetail.chkReserveDateTF.Checked, frmSearchDetail.dtpReserveDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@CounselStart", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@CounselEnd", IIf(frmSearchDetail.chkCounselDateTF.Checked, frmSearchDetail.dtpCounselDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@AttendStart", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@AttendEnd", IIf(frmSearchDetail.chkAttendDateTF.Checked, frmSearchDetail.dtpAttendDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@BirthStart", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@BirthEnd", IIf(frmSearchDetail.chkBirthDateTF.Checked, frmSearchDetail.dtpBirthDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@EventStart", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@EventEnd", IIf(frmSearchDetail.chkEventDateTF.Checked, frmSearchDetail.dtpEventDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@MarketingSmsTF", IIf(UcMsgBox1.fnSetMsgDiv, cboMarketingTF.fnGetSelectedKey, -1)),
                                            New SqlClient.SqlParameter("@MarketingPushTF", IIf(UcMsgBox1.fnSetMsgDiv = False, cboMarketingTF.fnGetSelectedKey, -1)),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text.Replace("%", ""))
                                      })
            ' BeginUpdate stops the list from redrawing while it is cleared and refilled; the
            ' matching EndUpdate is in Finally.
            lvSmsMember.BeginUpdate()
            lvSmsMember.Items.Clear()
            ' intWorkMax is the number of rows to add, which defaults to all of them.
            intWorkMax = dt.Rows.Count
            ' Over 2000 rows, setting 0 asks the user whether to show only part of the result,
            ' setting 1 always caps at 1000, and any other value shows everything; e.g. 2500 rows
            ' with setting 1 gives intWorkMax 1000, while 1500 rows is never capped.
            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", vbYesNo + vbQuestion) = Windows.Forms.DialogResult.Yes Then intWorkMax = 1000
                Else
                    If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then intWorkMax = 1000
                End If
            End If
            If dt.Rows.Count > 0 Then
                ' An empty filter string returns every row, ordered by VARS_DEFAULT_SORT.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' On reaching the cap the loop stops, and the notice appears only if the cap
                    ' is below the row count, so a result of exactly 1000 rows gets no message.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", MsgBoxStyle.Information)
                        Exit For
                    End If
                    intWork += 1
                    ' The percentage is measured against all fetched rows, not against the cap, so
                    ' with 1000 of 2500 rows shown the progress stops near 40.
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' Progress is reported only when the whole percent changes or at the last row,
                    ' e.g. with 400 rows the third row (0.75) reports nothing and the fourth (1)
                    ' does.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)
                    ' The image index follows Gender: 10 for 1, 9 for 0, and 0 for any other
                    ' value.
                    With lvSmsMember.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' The item's Tag holds an RcCode built from the row, so handlers can read
                        ' the whole DataRow of a selected member.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString
                        If dr("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 draws the name in light gray and any other key
                            ' draws it in black; UseItemStyleForSubItems was turned off so these
                            ' per-cell colors take effect.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            ' An empty name shows a gray placeholder, which keeps the column count
                            ' the same for every row.
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor holds an ARGB integer that is used as the group cell's
                        ' background.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        ' VARS_MOBILE_MASK_LIST_TF is passed to fnFormatPhoneNumber for both
                        ' mobile columns.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MOBILE_MASK_LIST_TF))
                        ' The two consent columns show SMS and SMS-marketing flags, or push and
                        ' push-marketing flags, using the same fnSetMsgDiv choice as the query
                        ' filter; consent is green and refusal is orange-red.
                        If UcMsgBox1.fnSetMsgDiv Then
                            If dr("SmsTF") Then .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen Else .SubItems.Add("거부").ForeColor = Color.OrangeRed
                            If dr("MarketingTF") Then .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen Else .SubItems.Add("거부").ForeColor = Color.OrangeRed
                        Else
                            If dr("PushTF") Then .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen Else .SubItems.Add("거부").ForeColor = Color.OrangeRed
                            If dr("MarketingPushTF") Then .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen Else .SubItems.Add("거부").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("MemberPoint")))
                        .SubItems.Add(dr("EtcInfo1").ToString)
                        .SubItems.Add(dr("EtcInfo2").ToString)
                        .SubItems.Add(dr("LastSmsMessage").ToString)
                    End With
                Next
            End If
            slSmsMember.fnClear()
            ' The status label shows the total number of fetched rows even when fewer were added
            ' to the list.
            slSmsMember.fnSetText1("검색 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
        Catch ex As Exception
            ' Any query or fill error is passed to fnErrorReport with the control's Text, and the
            ' list keeps whatever rows were added before the failure.
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' Finally always restores list drawing and the normal cursor, whether or not an error
            ' was thrown.
            lvSmsMember.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Runs CS_COUPON_SELECT for the user and the dtpCouponDate range, then rebuilds lvSmsCoupon
    ''' with one row per coupon, with no row cap.
    ''' </summary>
    Private Sub UpdateList_Coupon()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_COUPON_SELECT", {
                                          New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@StartDate", dtpCouponDate.fnGetStartDate),
                                          New SqlClient.SqlParameter("@EndDate", dtpCouponDate.fnGetEndDate)
                                      })
            lvSmsCoupon.BeginUpdate()
            lvSmsCoupon.Items.Clear()
            ' The coupon member list is emptied as well, so it shows nothing from the earlier
            ' coupon result.
            lvSmsCouponMember.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' Same progress throttling as the member list: a report on each whole-percent
                    ' change or at the last row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)
                    With lvSmsCoupon.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = RcUserLib.fnFormatDate(dr("RegDate"))
                        .SubItems.Add(dr("CouponTitle").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("CouponCount")))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("CouponCountUse")))
                        ' The discount column prefers the rate: SaleRate 10 shows "10%"; with a
                        ' rate of 0 and SalePrice above 0 it shows the comma-formatted price plus
                        ' the won suffix; if both are 0 it stays blank.
                        If CInt(dr("SaleRate")) > 0 Then
                            .SubItems.Add(dr("SaleRate") & "%")
                        ElseIf CInt(dr("SalePrice")) > 0 Then
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice")) & "원")
                        Else
                            .SubItems.Add("")
                        End If
                        ' LimitDate goes through the same date formatter as RegDate.
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate")))
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' EndUpdate runs in Finally so the coupon list resumes drawing even after a failed
            ' query.
            lvSmsCoupon.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
