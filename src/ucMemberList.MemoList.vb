' Loads member memo records from the main database through the CS_MEMBER_MEMO_SELECT_LIST
' procedure and fills the memo list view with one row per record. The filters come from the
' logged-in user, the menu permission flags, the group and name combos, the date picker, the
' keyword box and the memo-only checkbox. Large results can be capped at 1,000 rows, depending on
' a saved setting or the user's answer. Progress goes out through BackgroundWorker1. The method
' shares the class fields dt, intWork, intWorkMax and intWorkRate.
Imports System.ComponentModel
Imports RiverControl
Imports RiverControl.RcUserLib

Partial Public Class ucMemberList
    Inherits uc00UserControl

    Private Sub UpdateList_Memo()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The memo-only checkbox is sent as 1 when checked and -1 when not, rather than as a
            ' boolean.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_MEMO_SELECT_LIST",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupMemo)),
                                            New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameMemo)),
                                            New SqlClient.SqlParameter("@StartDate", dtpMemoDate.fnGetStartDate),
                                            New SqlClient.SqlParameter("@EndDate", dtpMemoDate.fnGetEndDate),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtMemoKeyword.Text),
                                            New SqlClient.SqlParameter("@MemoOnlyTF", IIf(chkMemoOnlyTF.Checked, 1, -1)))

            ' BeginUpdate is matched by EndUpdate in the Finally block, so the list redraws even
            ' if loading fails partway.
            With lvMemberListMemo
                .BeginUpdate()
                .Items.Clear()
                .CheckBoxes = False
                .MultiSelect = False
            End With

            ' The limit defaults to the full row count and is lowered only when more than 2,000
            ' rows come back.
            intWorkMax = dt.Rows.Count
            If dt.Rows.Count > 2000 Then
                ' Setting value 0 asks the user, 1 caps silently, and any other value shows every
                ' row; for example, 2,500 rows with setting 1 gives a limit of 1,000.
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbNewLine &
                               "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' With a limit of 1,000 on 2,500 rows, intWork reaches 1,000 before the
                    ' 1,001st row is added, so the notice is shown and the loop stops; when the
                    ' limit equals the row count, the loop ends quietly.
                    If intWork = intWorkMax Then
                        If intWorkMax >= dt.Rows.Count Then
                            Exit For
                        Else
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", MsgBoxStyle.Information)
                            Exit For
                        End If
                    End If

                    intWork += 1
                    ' The percentage is taken against the smaller of the limit and the row count,
                    ' so the 250th of 1,000 shown rows gives 25.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' Progress is reported only when the whole percentage changes or on the last
                    ' row, which avoids a call for every row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index is 10 for Gender 1, 9 for Gender 0 and 0 for anything else.
                    With lvMemberListMemo.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' Turning this off lets each subitem keep its own fore and back colour.
                        .UseItemStyleForSubItems = False
                        ' The Tag carries the whole DataRow inside an RcCode, so later handlers
                        ' can read any column of the selected row.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString
                        ' Names of rows whose MemberKey is -1 are drawn light gray, and an empty
                        ' name shows a gray placeholder.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' The group's background colour is stored as an ARGB integer.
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

                        .SubItems.Add(fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        ' The six known memo kinds get fixed labels; any other code is shown
                        ' as-is, in the same green.
                        Select Case dr("MemoDiv").ToString
                            Case "MEMO"
                                .SubItems.Add("메모").ForeColor = Color.DodgerBlue
                            Case "PAY"
                                .SubItems.Add("납부").ForeColor = Color.MediumSeaGreen
                            Case "POINT"
                                .SubItems.Add("포인트").ForeColor = Color.MediumSeaGreen
                            Case "RESERVE"
                                .SubItems.Add("예약").ForeColor = Color.MediumSeaGreen
                            Case "CALL"
                                .SubItems.Add("통화").ForeColor = Color.MediumSeaGreen
                            Case "LOGIS"
                                .SubItems.Add("배송").ForeColor = Color.MediumSeaGreen
                            Case Else
                                .SubItems.Add(dr("MemoDiv").ToString).ForeColor = Color.MediumSeaGreen
                        End Select

                        .SubItems.Add(dr("MemberMemo").ToString)
                        .SubItems.Add(dr("MemoUserName").ToString)
                        ' RegDate is split into separate date and time columns.
                        .SubItems.Add(fnFormatDate(dr("RegDate")))
                        .SubItems.Add(fnFormatTime(dr("RegDate")))
                    End With

                Next
            End If

            ' The checkbox state is saved only after a load that did not throw, because an
            ' exception skips to the Catch block.
            My.Settings.CONFIG_MEMBER_MEMO_ONLY_TF = chkMemoOnlyTF.Checked
            My.Settings.Save()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMemberListMemo.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
