' Loads the attached-file records of members and fills lvMemberListFile with one row per record.
' The stored procedure is filtered by the login scope flags and by the group, name, date-range and
' keyword controls on the file tab. Class-level fields dt, intWork, intWorkMax and intWorkRate
' hold the result table and the row counter. When more than 2,000 rows come back, a setting or the
' user's answer can cap the list at 1,000 rows. Progress is reported through BackgroundWorker1
' while the rows are added.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucMemberList
    Inherits uc00UserControl

    '========================================================================================================================================================================
    ' 20210323 첨부파일 리스트 업데이트
    Private Sub UpdateList_File()
        ' Any exception is passed to fnErrorReport, and the Finally block then ends the list
        ' update and restores the cursor.
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The filter values are read from the controls at call time, so the result reflects
            ' whatever is currently selected on the file tab.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                            "CS_MEMBER_FILE_SELECT_LIST", _
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF), _
                                                New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF), _
                                                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY), _
                                                New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupFile)), _
                                                New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameFile)), _
                                                New SqlParameter("@StartDate", dtpFileDate.fnGetStartDate), _
                                                New SqlParameter("@EndDate", dtpFileDate.fnGetEndDate), _
                                                New SqlParameter("@SearchKeyword", txtFileKeyword.Text))

            ' Suspends repainting while many items are added; the matching EndUpdate is in
            ' Finally, so painting resumes even after an error.
            lvMemberListFile.BeginUpdate()
            lvMemberListFile.Items.Clear()

            ' Sets the file list to plain single selection, with no check boxes.
            lvMemberListFile.CheckBoxes = False
            lvMemberListFile.MultiSelect = False

            ' 전체 데이터 건수 변수 지정
            intWorkMax = dt.Rows.Count

            ' 데이터가 2,000건을 초과하면 경고 메시지
            If dt.Rows.Count > 2000 Then

                ' Setting 0 asks the user, setting 1 caps without asking, and any other value
                ' shows every row; for example, 2,500 rows with setting 1 gives intWorkMax = 1000.
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbNewLine & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If

            End If

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    ' If the limit is at least the row count, nothing was capped and the loop just
                    ' stops; otherwise, for example after 1,000 of 2,500 rows, it tells the user
                    ' and stops.
                    If intWork = intWorkMax Then
                        If intWorkMax >= dt.Rows.Count Then
                            Exit For
                        Else
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", MsgBoxStyle.Information)
                            Exit For
                        End If
                    End If

                    intWork += 1
                    ' Percent of the rows that will actually be shown; for example, the 250th of
                    ' 1,000 gives 25.
                    intWorkRate = CSng(intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100)

                    ' Reports only when the whole percent differs from the bar's value, or at the
                    ' final row, which keeps progress calls to about one per percent.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    ' The icon index follows Gender: 1 gives 10, 0 gives 9, and anything else
                    ' gives 0.
                    With lvMemberListFile.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' Keeps the whole source row on the item for later use.
                        .Tag = New RcCode("", dr)

                        .Text = dr("MemberNo").ToString
                        ' Sub-items are added in a fixed order that must match the list view's
                        ' columns; a MemberKey of -1 shows the name in gray.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' The group cell is painted with the ARGB integer stored in
                        ' GroupBackColor.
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
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))

                        .SubItems.Add(dr("DocTitle").ToString)
                        .SubItems.Add(dr("DocFileName").ToString)

                        ' Sizes below 10,240 show raw with commas, and larger ones are divided by
                        ' 1,024 with KB; for example, 20,480 shows as 20 plus KB.
                        If dr("DocFileSize") < 1024 * 10 Then
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("DocFileSize").ToString))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("DocFileSize") / 1024) & "KB")
                        End If

                        .SubItems.Add(dr("EtcMemo").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                    End With

                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemberListFile.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
