' Loads the period-based member list from a stored procedure, using filters taken from the term
' tab's combo boxes, check boxes, date pickers and search box. Each returned row becomes one list
' item, and its icon, colours and cells depend on the row's gender, product type and expiry state.
' While rows are added, progress goes through BackgroundWorker1 and the displayed payments are
' summed. Very large results can be capped at 1,000 rows, depending on a user setting or the
' user's answer to a prompt. The status bar then shows the row count and, when both payment menus
' are enabled, the sales total.
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.UI.WebControls.WebParts
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports RiverControl
Imports RiverControl.RcCode
Imports RiverControl.RcUserLib
Imports Tamir.SharpSsh.jsch

Partial Public Class ucMemberList
    Inherits uc00UserControl

    ''' <summary>
    ''' 회원 목록 (통합 기간 지정형)
    ''' </summary>
    Private Sub UpdateList_MemberListTerm()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' When chkRegDateTF is checked, rsTermDiv decides which pair of dates gets the
            ' registration picker's range: the service dates when it is checked, otherwise the
            ' sell dates. The other pair is sent as DBNull. The limit dates depend only on
            ' chkTermDiv. For example, with both chkRegDateTF and rsTermDiv checked, only
            ' @ServiceStartDate and @ServiceEndDate carry dates. The result goes into the shared
            ' dt field.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_WITHSERVICE",
                                           {
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@ProductKey", intProductKey),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameTerm)),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupTerm)),
                                            New SqlParameter("@MemberTagKey", RcCode.fnGetComboValue(cboMemberTagTerm)),
                                            New SqlParameter("@AgeRange", RcCode.fnGetComboValue(cboAgeRangeTerm)),
                                            New SqlParameter("@Gender", RcCode.fnGetComboValue(cboGenderTerm)),
                                            New SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(cboRegReasonTerm)),
                                            New SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(cboAdverChannelTerm)),
                                            New SqlParameter("@ServiceStartDate", IIf(chkRegDateTF.Checked, IIf(rsTermDiv.Checked, dtpMemberListTermReg.fnGetStartDate(), DBNull.Value), DBNull.Value)),
                                            New SqlParameter("@ServiceEndDate", IIf(chkRegDateTF.Checked, IIf(rsTermDiv.Checked, dtpMemberListTermReg.fnGetEndDate(), DBNull.Value), DBNull.Value)),
                                            New SqlParameter("@SellStartDate", IIf(chkRegDateTF.Checked, IIf(rsTermDiv.Checked, DBNull.Value, dtpMemberListTermReg.fnGetStartDate()), DBNull.Value)),
                                            New SqlParameter("@SellEndDate", IIf(chkRegDateTF.Checked, IIf(rsTermDiv.Checked, DBNull.Value, dtpMemberListTermReg.fnGetEndDate()), DBNull.Value)),
                                            New SqlParameter("@LimitStartDate", IIf(chkTermDiv.Checked, dtpMemberListTerm.fnGetStartDate(), DBNull.Value)),
                                            New SqlParameter("@LimitEndDate", IIf(chkTermDiv.Checked, dtpMemberListTerm.fnGetEndDate(), DBNull.Value)),
                                            New SqlParameter("@ViewExpireTF", chkViewExpireTF.Checked),
                                            New SqlParameter("@SearchKeyword", txtMemberSearchTerm.Text.Replace("%", "")) '인젝션 공격 방지
                                           })

            ' Repainting is suspended while items are added, and the matching EndUpdate runs in
            ' Finally even if an error occurs.
            lvMemberListTerm.BeginUpdate()

            lvMemberListTerm.Items.Clear()
            Dim strMemberState As String = ""
            Dim myForeColor As Color
            myForeColor = Color.Black
            Dim myTotal As Long

            myTotal = 0

            ' intWorkMax is the display cap and starts as the full row count.
            intWorkMax = dt.Rows.Count
            ' Above 2,000 rows, setting 0 asks the user, setting 1 caps silently at 1,000, and any
            ' other value shows every row. For example, 3,500 rows with setting 1 gives a cap of
            ' 1,000.
            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If FUNC_MSGBOX.ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf &
                                           "일부 검색 결과만 표시할까요?",
                                           MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If

                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Rows are read in VARS_DEFAULT_SORT order with no filter, so a cap keeps the
                ' first rows in that order.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' intWork counts the items added so far. Reaching the cap stops the loop, and
                    ' the notice appears only when the cap is below the row count.
                    If intWork = intWorkMax Then
                        If intWorkMax >= dt.Rows.Count Then
                            Exit For
                        Else
                            FUNC_MSGBOX.ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", MsgBoxStyle.Information)
                            Exit For
                        End If
                    End If
                    intWork += 1
                    ' The percentage is taken against the smaller of the cap and the row count.
                    ' For example, with a cap of 1,000 and 250 items added, it is 25.
                    intWorkRate = (intWork / Math.Min(intWorkMax, dt.Rows.Count)) * 100
                    ' Progress is reported only when the whole percentage differs from the bar's
                    ' current value, or on the last row, which avoids one report per item.
                    If (intWork = dt.Rows.Count) Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(Math.Round(intWorkRate))
                    End If


                    ' The image index is 10 for Gender 1, 9 for Gender 0, and 0 for anything else.
                    ' The item text is set just below.
                    With lvMemberListTerm.Items.Add("",
                                                    IIf(dr.Item("Gender") = 1,
                                                        10,
                                                        IIf(dr.Item("Gender") = 0,
                                                            9,
                                                            0)))
                        ' Turning this off lets each cell keep its own fore and back colours.
                        .UseItemStyleForSubItems = False
                        ' The whole DataRow travels with the item inside an RcCode, so handlers
                        ' can read any column without another query.
                        .Tag = New RcCode("", dr)
                        .Text = dr.Item("MemberNo").ToString
                        If dr.Item("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 is shown in light grey.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))).ForeColor = IIf(dr.Item("MemberKey") = -1, Color.LightGray, Color.Black)

                        ElseIf dr.Item("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr.Item("CallName").ToString)
                        .SubItems.Add(dr.Item("NickName").ToString)
                        ' GroupBackColor is stored as an integer ARGB value.
                        .SubItems.Add(dr.Item("GroupName").ToString).BackColor =
                            Color.FromArgb(dr.Item("GroupBackColor"))
                        Select Case dr.Item("Gender")
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(dr.Item("AgeRangeName").ToString).ForeColor =
                            Color.FromArgb(dr.Item("AgeRangeTextColor"))
                        .SubItems.Add(fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        ' Product types 0 to 4 get a coloured label. A type outside that range
                        ' adds no cell here.
                        Select Case dr.Item("ProductType")
                            Case 0
                                .SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                            Case 1
                                .SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2
                                .SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3
                                .SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4
                                .SubItems.Add("대여").ForeColor = Color.DarkOrange
                        End Select

                        ' Both values are reset for each row so one row's state does not carry
                        ' over to the next.
                        strMemberState = ""
                        myForeColor = Color.Black
                        Select Case dr.Item("ProductType")
                            Case 1
                                ' Comparing with today's date at midnight means a LimitDate of
                                ' today still counts as active, while yesterday's counts as
                                ' expired.
                                If CDate(dr.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                    strMemberState = "[만기] "
                                    myForeColor = Color.DarkGray
                                End If
                            Case 2
                                ' Coupon products also expire when RemainCount reaches 0, and time
                                ' products (below) when RemainTime reaches 0.
                                If CDate(dr.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or dr.Item("RemainCount") = 0 Then
                                    strMemberState = "[만기] "
                                    myForeColor = Color.DarkGray
                                End If
                            Case 3
                                If CDate(dr.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or dr.Item("RemainTime") = 0 Then
                                    strMemberState = "[만기] "
                                    myForeColor = Color.DarkGray
                                End If
                            Case 4
                                ' For rentals, a returned item is marked as returned even if it is
                                ' past its date. It is marked overdue only when it is past
                                ' LimitDate and not returned.
                                If dr.Item("ReturnTF") = 1 Then
                                    strMemberState = "[반납] "
                                    myForeColor = Color.DarkGray
                                ElseIf CDate(dr.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) And dr.Item("ReturnTF") = 0 Then
                                    strMemberState = "[연체] "
                                    myForeColor = Color.OrangeRed
                                End If
                        End Select

                        ' When there is no product name, a payment whose PayMethod is "포인트" is
                        ' labelled as a point payment, and any other row as deleted product
                        ' information.
                        If dr.Item("ProductName").ToString.Length > 0 Then
                            .SubItems.Add(strMemberState & dr.Item("ProductName").ToString).ForeColor = myForeColor
                        ElseIf dr.Item("PayMethod").ToString = "포인트" Then
                            .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        End If

                        ' The price cell is blank unless both menu flags are true. The total is
                        ' summed under the same condition, which also decides whether the status
                        ' bar shows it.
                        If Not (VARS_MENU_MEMBER_PAYMENT_TF = True And VARS_MENU_PAYMENT_TF = True) Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(fnFormatComma(dr.Item("PayPrice").ToString))
                            myTotal += dr.Item("PayPrice")

                        End If

                        ' Sale products (type 0) have no period, so they get blank cells instead
                        ' of dates and balances.
                        If dr.Item("ProductType") = 0 Then
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(fnFormatDate(dr.Item("StartDate")))
                            ' A limit date before today is highlighted in orange-red.
                            If CDate(dr.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                .SubItems.Add(fnFormatDate(dr.Item("LimitDate"))).ForeColor = Color.OrangeRed
                            Else
                                .SubItems.Add(fnFormatDate(dr.Item("LimitDate")))
                            End If

                            ' Only coupon products fill the remaining-count cell, and only time
                            ' products fill the remaining-time cell. For time products,
                            ' LimitMinuteTF chooses minutes over hours as the unit.
                            If dr.Item("ProductType") = 2 Then
                                .SubItems.Add(dr.Item("RemainCount").ToString & "회")
                                .SubItems.Add("")

                            ElseIf dr.Item("ProductType") = 3 Then
                                .SubItems.Add("")
                                If dr.Item("LimitMinuteTF") Then
                                    .SubItems.Add(dr.Item("RemainTime").ToString & "분")
                                Else
                                    .SubItems.Add(dr.Item("RemainTime").ToString & "시간")
                                End If
                            Else
                                .SubItems.Add("")
                                .SubItems.Add("")
                            End If
                        End If

                        .SubItems.Add(dr.Item("UserName").ToString())

                        .SubItems.Add(fnFormatDate(dr.Item("SellDate")))
                        ' When CashCreditTF is true, the pay date is left blank.
                        If dr.Item("CashCreditTF") Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(fnFormatDate(dr.Item("PayDate").ToString))
                        End If

                        ' The item whose member matches intMemberKey is selected again, so the
                        ' selection survives a refresh.
                        If intMemberKey = dr.Item("MemberKey") Then
                            .Selected = True
                        End If
                    End With

                Next

            End If

            statusMemberTerm.fnClear()
            ' The count is the total number of rows returned, even when only 1,000 are shown,
            ' while the sales total covers only the rows shown.
            statusMemberTerm.fnSetText1("회원 " & fnFormatComma(dt.Rows.Count) & "명")
            If VARS_MENU_MEMBER_PAYMENT_TF = True And VARS_MENU_PAYMENT_TF = True Then
                statusMemberTerm.fnSetText2("판매합계 " & fnFormatComma(myTotal) & "원")
            End If

        Catch ex As Exception
            ' Errors are reported with the control's Text, and Finally still restores the list and
            ' the cursor.
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            lvMemberListTerm.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
