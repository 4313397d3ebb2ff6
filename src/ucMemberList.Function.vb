' Loads the member locker list from the CS_MEMBER_LOCKER_SELECT stored procedure, using the login
' user, menu flags and the filter controls. It fills lvMemberListLocker with one row per member
' and reports progress through BackgroundWorker1. It writes member, usage and deposit totals to
' statusLocker. The form-level fields dt, intWork, intWorkMax and intWorkRate carry the result and
' the progress count. intWork is incremented here but never reset, so its starting value must be
' set before this runs.
Imports System.ComponentModel
Imports RiverControl

Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Private Sub UpdateList_LockerList()
        Try
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            ' The first four parameters come from login and menu-permission variables. The rest
            ' come from the group, tag, use and gender combos and the keyword box.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_LOCKER_SELECT", New SqlClient.SqlParameter() {
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                New SqlClient.SqlParameter("@MemberGroupKey", cboMemberGroupLocker.fnGetSelectedKey()),
                New SqlClient.SqlParameter("@MemberTagKey", cboMemberTagLocker.fnGetSelectedKey()),
                New SqlClient.SqlParameter("@UseTF", RcCode.fnGetComboValue(cboUseTF)),
                New SqlClient.SqlParameter("@GenderDiv", RcCode.fnGetComboValue(cboGenderDiv)),
                New SqlClient.SqlParameter("@Keyword", txtLockerSearch.Text)
            })


            ' BeginUpdate suspends redrawing while items are added; the Finally block pairs it
            ' with EndUpdate.
            lvMemberListLocker.BeginUpdate()
            lvMemberListLocker.Items.Clear()


            Dim ref_UseCount As Integer = 0
            Dim ref_totalLockerPrice As Long = 0
            Dim newDate As Integer = 0

            '작업개수 확인
            intWorkMax = dt.Rows.Count

            '2000개 초과 조회 될 때 옵션 확인
            If dt.Rows.Count > 2000 Then
                '매번 물어보기
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    ' The heavy-result setting only matters above 2000 rows. 0 asks each time and
                    ' Yes caps the list at 1000. 1 always caps it. Any other value shows every
                    ' row.
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                        'Yes : 1000건만 표시
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    '항상 1000건만 표시
                    intWorkMax = 1000

                End If
            End If

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    '작업수 제한 확인
                    If intWork = intWorkMax Then
                        ' The message is shown only when the cap is below the row count. Reaching
                        ' a cap equal to the row count just ends the loop.
                        If intWorkMax >= dt.Rows.Count Then
                            Exit For
                        End If
                        ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", MsgBoxStyle.Information)
                        Exit For
                    End If

                    '작업량 계산, 작업량의 .01단위 break 에서 화면 그리기
                    intWork += 1
                    ' With 2500 rows capped at 1000, the 250th row gives 250 / 1000 * 100 = 25.
                    ' The divisor is the smaller of cap and row count, so the rate reaches 100 on
                    ' the last displayed row.
                    intWorkRate = (intWork / Math.Min(intWorkMax, dt.Rows.Count)) * 100
                    ' A report goes out only when the whole-percent value differs from the bar or
                    ' on the final row, which limits how many progress events are raised.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    ' Gender 1 takes image index 10 and gender 0 takes 9. Any other value takes 0.
                    Dim lvItem = lvMemberListLocker.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                    With lvItem
                        ' Without this, WinForms ignores the per-cell ForeColor and BackColor set
                        ' below.
                        .UseItemStyleForSubItems = False
                        ' The whole DataRow is kept on the item's Tag, wrapped in an RcCode.
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = dr("MemberNo").ToString

                        '' 회원명
                        If dr("MemberName").ToString().Length > 0 Then
                            ' A MemberKey of -1 shows the name in light gray instead of black.
                            .SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString().Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        '' 약칭
                        .SubItems.Add(dr("CallName").ToString())

                        '호칭 
                        .SubItems.Add(dr("NickName").ToString())

                        '회원그룹
                        .SubItems.Add(dr("GroupName").ToString()).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ' 성별
                        Select Case CInt(dr("Gender"))
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        '연령대
                        .SubItems.Add(dr("AgeRangeName").ToString()).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))

                        '' 전화
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        ' 락커 사용자
                        If dr("LockerTF") Then
                            .SubItems.Add("사용").ForeColor = Color.MediumSeaGreen
                            ref_UseCount += 1

                            ' A LockerGender other than 0, 1 or 2 adds no cell here.
                            Select Case CInt(dr("LockerGender"))
                                Case 0 '공용
                                    .SubItems.Add("공용").ForeColor = Color.MediumSeaGreen
                                Case 1 '남
                                    .SubItems.Add("남").ForeColor = Color.DodgerBlue
                                Case 2 '여
                                    .SubItems.Add("여").ForeColor = Color.OrangeRed
                            End Select

                            '락커
                            .SubItems.Add(dr("LockerNumber").ToString())

                            '사용기간
                            If dr("UnlimitTF") Then
                                .SubItems.Add("무제한").ForeColor = Color.DodgerBlue

                                '잔여일
                                .SubItems.Add("")
                            Else
                                ' Both dates are cut to the day before DateDiff, and the absolute
                                ' value is taken. An end date three days after today gives 3
                                ' whether it is ahead or behind.
                                newDate = Math.Abs(DateDiff(DateInterval.Day, CDate(CDate(dr("LockerEndDate")).ToString("yyyy-MM-dd")), CDate(Now.ToString("yyyy-MM-dd"))))

                                ' This compares the full timestamp, not the day. An end time
                                ' earlier today falls to the overdue branch and shows "0일 지남".
                                If dr("LockerEndDate") > Now Then
                                    .SubItems.Add("~" & RcUserLib.fnFormatDate(dr("LockerEndDate"))).ForeColor = Color.MediumSeaGreen
                                    '잔여일
                                    .SubItems.Add(newDate & "일 남음")
                                Else
                                    .SubItems.Add("~" & RcUserLib.fnFormatDate(dr("LockerEndDate"))).ForeColor = Color.OrangeRed
                                    '잔여일
                                    .SubItems.Add(newDate & "일 지남")
                                End If

                            End If

                            '보증금
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("LockerPrice")))
                            ' Only members with a locker add to the deposit total, and only rows
                            ' actually displayed are counted.
                            ref_totalLockerPrice += dr("LockerPrice")

                            '비밀번호
                            .SubItems.Add(dr("LockerPassword").ToString())
                        Else

                            ' 사용안함
                            .SubItems.Add("미사용").ForeColor = Color.OrangeRed

                            ' 남은항목 공백으로 처리
                            .SubItems.Add("")
                            ' Blank cells fill the columns that a locker user would have filled.
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                        End If

                    End With


                Next

            End If

            '회원수
            statusLocker.fnClear()
            ' The member count uses every row returned, even when the display was capped. The
            ' usage count and deposit total cover only the rows shown.
            statusLocker.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

            '사용
            statusLocker.fnSetText2("사용 " & RcUserLib.fnFormatComma(ref_UseCount) & "명")

            '보증급합계
            statusLocker.fnSetText3("보증금합계 " & RcUserLib.fnFormatComma(ref_totalLockerPrice) & "원")

        Catch ex As Exception
            ' Errors are reported with the control's Text as context, and the Finally block still
            ' runs.
            fnErrorReport(Text, ex)
        Finally

            ' EndUpdate and the cursor reset run on both success and failure, so the list never
            ' stays frozen after an error.
            lvMemberListLocker.EndUpdate()
            Me.Cursor = Windows.Forms.Cursors.Default
        End Try
    End Sub

End Class
