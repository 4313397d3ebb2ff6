' Fills the two rental-tab list views of the member list control from stored procedures: one of
' rentable products and one of members holding rentals. Both methods load into the shared dt field
' and rebuild their ListView between BeginUpdate and EndUpdate. Both show a wait cursor and report
' any exception through fnErrorReport. The intProductKey field ties them together: it reselects
' the matching product row and is passed as @ProductKey to the member query, while intMemberKey
' reselects the member row. The member list also caps very large results and reports progress
' through BackgroundWorker1 using the intWork counters.
Imports System.ComponentModel
Imports RenriLia.PublicClass
Imports RiverSchedule
Imports RiverControl

Partial Public Class ucMemberList
    Inherits uc00UserControl

    'BGW_DO
    ''' <summary>
    ''' 대여용 상품 리스트 업데이트
    ''' </summary>
    Private Sub update_product_rent()
        Try
            Cursor = Cursors.WaitCursor

            ' Only products flagged for use and for rental are requested, scoped to the login user
            ' and to the group chosen in cboProductGroupTerm.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                        New SqlClient.SqlParameter("@GroupKey", cboProductGroupTerm.fnGetSelectedKey),
                                                                        New SqlClient.SqlParameter("@UseOnlyTF", True),
                                                                        New SqlClient.SqlParameter("@RentOnlyTF", True))
            lvMemberListProductRent.BeginUpdate()
            lvMemberListProductRent.Items.Clear()

            ' The first row, image 9 with a light yellow background, stands for all rental
            ' products. Its tag is an RcCode built from an empty string and, unlike the product
            ' rows, it carries no DataRow. Its two empty subitems keep its column count equal to
            ' the product rows.
            With lvMemberListProductRent.Items.Add("전체 대여 상품", 9)
                .UseItemStyleForSubItems = True
                .BackColor = Color.LightYellow
                .Tag = New RcCode("")
                .SubItems.Add("")
                .SubItems.Add("")
            End With

            If dt.Rows.Count > 0 Then
                For Each dw As DataRow In dt.Rows
                    With lvMemberListProductRent.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dw)
                        .Text = dw("ProductName").ToString  '상품명
                        ' The price column is blanked when either the member payment menu or the
                        ' payment menu is turned off, so each row still gets a subitem in that
                        ' column.
                        If VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = False Or VARS_MENUUSE.VARS_MENU_PAYMENT_TF = False Then
                            '결제쪽은 막혀있다
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(dw("ProductPrice").ToString))    '판매가
                        End If
                        ' Builds the period text from the month and day limits: 3 and 15 give "3개월
                        ' 15일", 3 and 0 give "3개월", and 0 and 15 give "15일". When both are 0, no
                        ' period subitem is added.
                        If CInt(dw("LimitMonth")) > 0 And CInt(dw("LimitDay")) > 0 Then
                            .SubItems.Add(dw("LimitMonth").ToString & "개월 " & dw("LimitDay").ToString & "일")
                        ElseIf CInt(dw("LimitMonth")) > 0 Then
                            .SubItems.Add(dw("LimitMonth").ToString & "개월")
                        ElseIf CInt(dw("LimitDay")) > 0 Then
                            .SubItems.Add(dw("LimitDay").ToString & "일")
                        End If
                        ' Reselects the product whose key matches intProductKey, so a refresh
                        ' keeps the current choice highlighted.
                        If intProductKey = dw("ProductKey") Then
                            .Selected = True    '선택시킨다
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate sits in Finally so the list view is resumed and the cursor restored even
            ' when the query or the row filling throws.
            lvMemberListProductRent.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_MemberListRent()
        Try
            Cursor = Cursors.WaitCursor

            ' The rsRentDiv toggle decides which date pair carries the picker range. Checked
            ' filters on limit dates, unchecked filters on sale dates, and the other pair is sent
            ' as DBNull. Percent signs are stripped from the search keyword before it is sent.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_WITHRENT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                            New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameRent)),
                                            New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupRent)),
                                            New SqlClient.SqlParameter("@MemberTagKey", RcCode.fnGetComboValue(cboMemberTagRent)),
                                            New SqlClient.SqlParameter("@AgeRange", RcCode.fnGetComboValue(cboAgeRangeRent)),
                                            New SqlClient.SqlParameter("@Gender", RcCode.fnGetComboValue(cboGenderRent)),
                                            New SqlClient.SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(cboRegReasonRent)),
                                            New SqlClient.SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(cboAdverChannelRent)),
                                            New SqlClient.SqlParameter("@LimitStartDate", IIf(rsRentDiv.Checked, dtpMemberListRent.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@LimitEndDate", IIf(rsRentDiv.Checked, dtpMemberListRent.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@SellStartDate", IIf(rsRentDiv.Checked = False, dtpMemberListRent.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@SellEndDate", IIf(rsRentDiv.Checked = False, dtpMemberListRent.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@ViewRentTF", chkViewRentTF.Checked),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtMemberSearchRent.Text.Replace("%", "")))
            lvMemberListRent.BeginUpdate()
            lvMemberListRent.Items.Clear()

            Dim intRemainDays As Integer
            ' intWorkMax is the number of rows to display. It starts at the full count and is
            ' lowered to 1000 only when more than 2000 rows come back. Setting 0 asks the user,
            ' setting 1 caps silently, and any other setting shows everything.
            intWorkMax = dt.Rows.Count
            If dt.Rows.Count > 2000 Then
                '일정수 이상이면 확인을 거친다
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then  '느려지면 물어본다
                    If FUNC_MSGBOX.ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbNewLine &
                                      "일부 검색 결과만 표시할까요?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    '묻지않고 일부만 표시
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Rows are iterated in VARS_DEFAULT_SORT order rather than in query order.
                For Each dw In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    ' The cap check runs before a row is added. With 2500 rows capped at 1000, the
                    ' check hits after 1000 rows, the notice is shown and the loop stops. When the
                    ' rows are uncapped, the first branch simply ends the loop.
                    If intWork = intWorkMax Then
                        If intWorkMax >= dt.Rows.Count Then
                            Exit For
                        Else
                            FUNC_MSGBOX.ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                            Exit For
                        End If
                    End If
                    intWork += 1
                    ' Progress is a percentage of the rows that will actually be shown: at row 250
                    ' of a 1000 cap it is 25. It is reported only when its whole part differs from
                    ' the bar or on the last row, which avoids a report for every row.
                    intWorkRate = intWork / System.Math.Min(intWorkMax, dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or System.Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index follows gender: 10 for 1, 9 for 0, and 0 for any other
                    ' value.
                    With lvMemberListRent.Items.Add("", IIf(dw("Gender") = 1, 10, IIf(dw("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dw)
                        .Text = dw("MemberNo").ToString  '회원번호
                        If dw("MemberName").ToString.Length > 0 Then
                            ' Names come from fnGetName, and rows whose MemberKey is -1 are
                            ' greyed. Empty names show "(모름)" in light grey, so the name column is
                            ' always present.
                            .SubItems.Add(fnGetName(dw("MemberKey"), dw("MemberName"))).ForeColor = IIf(dw("MemberKey") = -1, Color.LightGray, Color.Black)    '이름
                        ElseIf dw("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dw("CallName").ToString)   '호칭
                        .SubItems.Add(dw("NickName").ToString)    '닉네임
                        ' GroupBackColor, like AgeRangeTextColor below, is stored as an ARGB
                        ' integer and converted with Color.FromArgb.
                        .SubItems.Add(dw("GroupName").ToString).BackColor = Color.FromArgb(dw("GroupBackColor"))  '그룹

                        Select Case CInt(dw("Gender"))  '성별
                            Case 1  '남
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0  '여
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else   '모름
                                .SubItems.Add("모름").ForeColor = Color.Silver   '(비활성)
                        End Select

                        .SubItems.Add(dw("AgeRangeName").ToString).ForeColor = Color.FromArgb(dw("AgeRangeTextColor"))    '연령대
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dw("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))  '휴대폰1
                        .SubItems.Add(dw("ProductName").ToString)   '대여상품
                        .SubItems.Add(RcUserLib.fnFormatDate(dw("StartDate")))   '대여일
                        .SubItems.Add(RcUserLib.fnFormatDate(dw("LimitDate")))   '만료일
                        ' Both dates are cut to their date part through a yyyy-MM-dd round trip,
                        ' so time of day does not matter. A limit two days ahead gives 2 in blue.
                        ' A limit of today gives 0 and past limits give negatives, both in orange
                        ' red.
                        intRemainDays = DateDiff(DateInterval.Day, CDate(Now.ToString("yyyy-MM-dd")), CDate(CDate(dw("LimitDate")).ToString("yyyy-MM-dd")))
                        If intRemainDays > 0 Then
                            .SubItems.Add(intRemainDays.ToString).ForeColor = Color.DodgerBlue   '남은일수
                        Else
                            .SubItems.Add(intRemainDays.ToString).ForeColor = Color.OrangeRed   '남은일수
                        End If
                        .SubItems.Add(dw("UserName").ToString)    '담당상담사

                        ' Reselects the member matching intMemberKey after the reload.
                        If intMemberKey = CInt(dw("MemberKey")) Then
                            .Selected = True
                        End If
                    End With
                Next
            End If

            statusMemberRent.fnClear()
            ' The status text counts every returned row, so it reads 2,500 even when only 1,000
            ' are listed.
            statusMemberRent.fnSetText1("대여 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "건")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemberListRent.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
