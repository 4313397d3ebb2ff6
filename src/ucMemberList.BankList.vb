' Reloads the bank-account tab of the member list. It runs a stored procedure using the current
' login and the tab's filter controls, then refills lvMemberListBank from the shared dt field.
' Large results may be capped at 1,000 rows, and progress goes to BackgroundWorker1 as rows are
' added.
Imports RiverControl

Partial Public Class ucMemberList
    Inherits uc00UserControl

    '정렬 사용시 카운트 한개씩 올라가는 소스 -> 데이터를 리로드하지않아서
    '검색 시작
    Private Sub UpdateList_Bank()
        Try
            Cursor = Cursors.WaitCursor
            ' Every filter is read from this tab's combo boxes and keyword box, so the query
            ' reflects whatever is selected at the moment of the call.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_BANKINFO_SELECT",
                                            {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                             , New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF) _
                                             , New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF) _
                                             , New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                             , New SqlClient.SqlParameter("@MemberStatus", cboMemberStatusBank.fnGetSelectedKey()) _
                                             , New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameBank)) _
                                             , New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupBank)) _
                                             , New SqlClient.SqlParameter("@MemberTagKey", cboMemberTagBank.fnGetSelectedKey()) _
                                             , New SqlClient.SqlParameter("@BankName", RcCode.fnGetComboValue(cboBankName)) _
                                             , New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeywordBank.Text) _
                                             })

            ' BeginUpdate suspends repainting while the list is cleared and refilled; the Finally
            ' block always calls the matching EndUpdate.
            lvMemberListBank.BeginUpdate()
            lvMemberListBank.Items.Clear()

            ' intWorkMax is the number of rows to show and defaults to every row.
            intWorkMax = dt.Rows.Count

            If dt.Rows.Count > 2000 Then
                ' Applies only above 2,000 rows. Setting 0 asks the user whether to cap, setting 1
                ' always caps, and any other value shows all rows.
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbNewLine & _
                          "일부 검색 결과만 표시할까요?", _
                          vbQuestion + vbYesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Rows are added in VARS_DEFAULT_SORT order, so a 1,000-row cap keeps the first
                ' 1,000 in that order.
                For Each drList As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' intWork is a shared counter, and the cap assumes it starts at zero. Example:
                    ' with 2,500 rows and a cap of 1,000, the 1,001st row sees intWork = 1,000 and
                    ' the loop ends with the notice. With no cap, intWorkMax equals the row count,
                    ' so it ends silently.
                    If intWork = intWorkMax Then
                        If intWorkMax >= dt.Rows.Count Then
                            Exit For
                        Else
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                            Exit For
                        End If
                    End If

                    intWork += 1
                    ' The percentage is taken over the rows actually shown. For example, the 500th
                    ' of 1,000 capped rows gives 50.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' Progress is reported on the last row or when the whole percent changes, so a
                    ' large result does not flood ReportProgress with calls.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index follows Gender: 1 gives 10, 0 gives 9, and anything else
                    ' gives 0.
                    With lvMemberListBank.Items.Add("", IIf(drList("Gender") = 1, 10, IIf(drList("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' The Tag keeps the full source row wrapped in an RcCode, so later
                        ' handlers can read columns that are not displayed.
                        .Tag = New RiverControl.RcCode("", drList)
                        .Text = drList("MemberNo").ToString   'KeyValue 코드값
                        If drList("MemberName").ToString.Length > 0 Then
                            ' Rows whose MemberKey is -1 are greyed out, and an empty name is
                            ' replaced by the grey "(모름)" placeholder.
                            .SubItems.Add(fnGetName(drList("MemberKey"), drList("MemberName"))).ForeColor = IIf(drList("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf drList("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(drList("CallName").ToString)
                        .SubItems.Add(drList("NickName").ToString)
                        ' The group cell is painted with the group's stored ARGB integer, taken
                        ' directly from the database.
                        .SubItems.Add(drList("GroupName").ToString).BackColor = Color.FromArgb(drList("GroupBackColor"))
                        Select Case CInt(drList("Gender"))
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(drList("AgeRangeName").ToString).ForeColor = Color.FromArgb(drList("AgeRangeTextColor"))
                        ' The mobile number is masked or shown in full depending on
                        ' VARS_MOBILE_MASK_LIST_TF.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(drList("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(drList("BankName").ToString)
                        .SubItems.Add(drList("BankNickname").ToString)
                        .SubItems.Add(drList("AccountNumber").ToString)
                        .SubItems.Add(drList("BankOwner").ToString)
                    End With
                Next
            End If
        Catch ex As Exception
            ' Any failure in the query or the fill is reported through fnErrorReport, and the list
            ' keeps whatever items were added before the error.
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemberListBank.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub


End Class
