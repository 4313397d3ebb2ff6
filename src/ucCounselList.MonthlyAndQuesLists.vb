' Fills three list views on the counsel screen from stored procedures: a monthly list of members
' with their latest counsel, a questionnaire list of members with one column per question, and an
' answer tally for one chosen questionnaire. Each loader sets a wait cursor and runs a query into
' the shared field dt, scoped by the login flags and the tab's filter controls. It then rebuilds
' its list between BeginUpdate and EndUpdate and writes counts to a status strip. The first two
' loaders also advance the shared intWork counter and report progress through BackgroundWorker1.
' Errors go to FUNC_COMMON.fnErrorReport, and Finally always restores the list drawing and the
' cursor.
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports FluentFTP
Imports RiverControl
Imports System.Data.SqlClient
Imports TabOrder

Partial Public Class ucCounselList
    Inherits RenriLia.uc00UserControl

#Region "★ 에이전트 폼"

#Region "★★ 월별 상담 업데이트 "

    ''' <summary>
    ''' UpdateList_Monthly
    ''' </summary>
    Private Sub UpdateList_Monthly()
        ' The query runs before the list is cleared, so if it throws, the catch reports it and the
        ' old rows stay on screen.
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The result goes into the class field dt, which the other loaders also overwrite. The
            ' login key and the AllMember/AllGroup flags decide which members the signed-in user
            ' may see, and the combos, date range and keyword narrow that set.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_COUNSEL", New SqlParameter() {
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboMonthlyUserName)),
                New SqlParameter("@MemberGroupKey", cboMonthlyMemberGroup.fnGetSelectedKey),
                New SqlParameter("@MemberTagKey", cboMonthlyMemberTag.fnGetSelectedKey),
                New SqlParameter("@MemberStatus", cboMonthlyMemberStatus.fnGetSelectedKey),
                New SqlParameter("@StartDate", dtpMonthlyDate.fnGetStartDate),
                New SqlParameter("@EndDate", dtpMonthlyDate.fnGetEndDate),
                New SqlParameter("@SearchKeyword", txtMonthlyMemberSearch.Text)})

            ' BeginUpdate stops repainting while every row is rebuilt; the matching EndUpdate sits
            ' in Finally so drawing resumes even if a row throws.
            lvCounselMonthly.BeginUpdate()
            lvCounselMonthly.Items.Clear()
            stMonthly.fnClear()
            ' iOK counts members with at least one counsel and iWait those with none, so together
            ' they equal the row count shown in the status strip.
            Dim iOK As Integer = 0 : Dim iWait As Integer = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    '프로그레시브바
                    intWork += 1
                    ' Percent done for this row. For example, the 3rd of 8 rows gives 37.5. A
                    ' report is sent only when the floored rate differs from ProgressBar1's
                    ' current value, or on the last row. intWork is a class field and is not reset
                    ' here, so the rate assumes it starts at zero for this load.
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If
                    ' The item starts with empty text and image index 0; the member number is set
                    ' as its text just below.
                    Dim lvi As ListViewItem = lvCounselMonthly.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    ' Tag carries the whole source DataRow wrapped in an RcCode, not just a key.
                    lvi.Tag = New RcCode("", dr)

                    lvi.Text = dr("MemberNo").ToString
                    If dr("MemberName").ToString.Length > 0 Then
                        ' A MemberKey of -1 draws the name in light gray and any other key in
                        ' black. The ElseIf branch catches every empty name, so this column always
                        ' gets exactly one subitem and later columns stay aligned.
                        lvi.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName").ToString)).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        lvi.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    lvi.SubItems.Add(dr("CallName").ToString)
                    lvi.SubItems.Add(dr("NickName").ToString)
                    ' GroupBackColor holds an ARGB integer that is turned straight into the cell's
                    ' back color.
                    lvi.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))


                    ' Gender 0 is shown as female, 1 as male, and any other value as unknown in
                    ' silver.
                    Select Case CInt(dr("Gender"))
                        Case 0
                            lvi.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1
                            lvi.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else
                            lvi.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select

                    lvi.SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))

                    lvi.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))


                    ' A CounselKey of 0 means the member has no counsel at all. This branch adds
                    ' the "미상담" marker plus seven blanks, the same eight cells the counselled
                    ' branch adds, so the reservation column lands at the same index.
                    If CInt(dr("CounselKey")) = 0 Then '회원의 상담이 하나도 없음
                        iWait += 1
                        lvi.SubItems.Add("미상담").ForeColor = Color.OrangeRed
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")

                    Else
                        iOK += 1
                        ' Counselled members get iOK and the counsel's registration date,
                        ' formatted to the minute.
                        lvi.SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "yyyy-MM-dd HH:mm"))

                        '상담 상황은 최신 값으로만 변경이 가능하기 때문에, 모든 회원의 상담상황은 최근걸로 보시면 됩니다.
                        '간혹 요청이나 접수여도 아침에 전화한게 저녘에 전화온것으로 상담이 되어서
                        Select Case dr("CounselStatus").ToString
                            Case "요청" : lvi.SubItems.Add("요청").ForeColor = Color.DodgerBlue
                            Case "접수", "접수완료" : lvi.SubItems.Add("접수").ForeColor = Color.OrangeRed
                            Case "처리중" : lvi.SubItems.Add("처리중").ForeColor = Color.MediumSeaGreen
                            Case "처리완료" : lvi.SubItems.Add("처리완료").ForeColor = Color.Gray
                            Case "취소" : lvi.SubItems.Add("취소").ForeColor = Color.Gray
                        End Select

                        ' Division, method and full contents of the counsel fill the next three
                        ' columns as plain text.
                        lvi.SubItems.Add(dr("CounselDivName").ToString)
                        lvi.SubItems.Add(dr("CounselMethod").ToString)
                        lvi.SubItems.Add(dr("CounselContents").ToString)
                        ' Any non-empty AttachImage value is shown only as an "@" marker; the
                        ' image itself is not loaded here.
                        If dr("AttachImage").ToString.Length > 0 Then
                            lvi.SubItems.Add("@").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("")
                        End If
                        '중요 표시
                        If CBool(dr("ImportantTF")) Then
                            lvi.SubItems.Add("중요").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("")
                        End If
                        lvi.SubItems.Add(dr("CounselUserName").ToString)
                    End If

                    ' The reservation column is added for every member, counselled or not.
                    ' CounselTF is used directly as the condition, and a false value leaves the
                    ' cell blank.
                    If dr("CounselTF") Then
                        lvi.SubItems.Add(RcUserLib.fnFormatDateTime(dr("CounselReserve"), "yyyy-MM-dd HH:mm"))
                    Else
                        lvi.SubItems.Add("")
                    End If

                Next
            End If

            ' The status strip shows the total member count, the counselled count and the
            ' not-yet-counselled count, with thousands separators.
            stMonthly.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")
            stMonthly.fnSetText2("완료 " & RcUserLib.fnFormatComma(iOK) & "명")
            stMonthly.fnSetText3("미상담 " & RcUserLib.fnFormatComma(iWait) & "명")

        Catch ex As Exception
            ' Errors are reported under the control's Text and are not rethrown.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCounselMonthly.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "★★ 이벤트 질문지 회원리스트 업데이트 "

    ''' <summary>
    ''' UpdateList_QuesList
    ''' 퀴즈 설문지 업데이트
    ''' </summary>
    Private Sub UpdateList_QuesList()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The scope parameters match the monthly query. The member filter is whatever key sits
            ' in btnCounselSearchMemberQues.Tag, and ImportantTF is sent as 1 when the box is
            ' checked and -1 when it is not.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT_QUES", New SqlParameter() {
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                New SqlParameter("@MemberKey", btnCounselSearchMemberQues.Tag),
                New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupQues)),
                New SqlParameter("@CounselStatus", RcCode.fnGetComboTextValue(cboCounselStatusQues)),
                New SqlParameter("@CounselDivName", RcCode.fnGetComboTextValue(cboCounselDivQues)),
                New SqlParameter("@CounselMethod", RcCode.fnGetComboTextValue(cboCounselMethodQues)),
                New SqlParameter("@CounselUserName", RcCode.fnGetComboTextValue(cboCounselUserNameQues)),
                New SqlParameter("@StartDate", dtpCounselDateQues.fnGetStartDate),
                New SqlParameter("@EndDate", dtpCounselDateQues.fnGetEndDate),
                New SqlParameter("@SearchKeyword", txtQuesListMemberSearch.Text),
                New SqlParameter("@ImportantTF", IIf(chkImportantTFQues.Checked, 1, -1))})

            lvCounselMemberQues.BeginUpdate()
            lvCounselMemberQues.Items.Clear()
            stCounselQuesList.fnClear()
            ' Each status feeds one counter: 요청 and 접수/접수완료 go to iRegister, 처리중 to iWait, 처리완료 to
            ' iOK and 취소 to iCancel.
            Dim iRegister As Integer = 0 : Dim iOK As Integer = 0 : Dim iWait As Integer = 0 : Dim iCancel As Integer = 0
            ' These hold the question key and answer parsed from the current MemberAnswers entry;
            ' they are reused across all rows.
            Dim sQuesKey As String = "" : Dim sAnswer As String = ""

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    'ProgressBar
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If
                    Dim lvi As ListViewItem = lvCounselMemberQues.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", dr)

                    lvi.Text = dr("MemberNo").ToString
                    If dr("MemberName").ToString.Length > 0 Then
                        lvi.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName").ToString)).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        lvi.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    lvi.SubItems.Add(dr("CallName").ToString)
                    lvi.SubItems.Add(dr("NickName").ToString)
                    lvi.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                    Select Case CInt(dr("Gender"))
                        Case 0
                            lvi.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1
                            lvi.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else
                            lvi.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select

                    lvi.SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))

                    lvi.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))


                    '상담 상황은 최신 값으로만 변경이 가능하기 때문에, 모든 회원의 상담상황은 최근걸로 보시면 됩니다.
                    '간혹 요청이나 접수여도 아침에 전화한게 저녘에 전화온것으로 상담이 되어서
                    Select Case dr("CounselStatus").ToString
                        ' Each status both colors its cell and bumps its counter, so the status
                        ' strip totals match what is shown.
                        Case "요청" : lvi.SubItems.Add("요청").ForeColor = Color.DodgerBlue : iRegister += 1
                        Case "접수", "접수완료" : lvi.SubItems.Add("접수").ForeColor = Color.OrangeRed : iRegister += 1
                        Case "처리중" : lvi.SubItems.Add("처리중").ForeColor = Color.MediumSeaGreen : iWait += 1
                        Case "처리완료" : lvi.SubItems.Add("처리완료").ForeColor = Color.Gray : iOK += 1
                        Case "취소" : lvi.SubItems.Add("취소").ForeColor = Color.Gray : iCancel += 1
                    End Select

                    lvi.SubItems.Add(dr("CounselDivName").ToString)
                    lvi.SubItems.Add(dr("CounselMethod").ToString)
                    ' Unlike the monthly list, this list puts the registration date after division
                    ' and method.
                    lvi.SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "yyyy-MM-dd HH:mm"))
                    If dr("AttachImage").ToString.Length > 0 Then
                        lvi.SubItems.Add("@").ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add("")
                    End If
                    '중요 표시
                    If CBool(dr("ImportantTF")) Then
                        lvi.SubItems.Add("중요").ForeColor = Color.OrangeRed
                    Else
                        lvi.SubItems.Add("")
                    End If
                    lvi.SubItems.Add(dr("CounselUserName").ToString)

                    '설문 문항
                    If cboCounselQues.Items.Count > 0 Then
                        ' One blank SteelBlue cell is reserved per item in cboCounselQues. The
                        ' answer cells must exist before answers are written into them by column
                        ' index.
                        For i As Integer = 0 To cboCounselQues.Items.Count - 1
                            lvi.SubItems.Add("").ForeColor = Color.SteelBlue
                        Next
                        '회원의 답변
                        If dr("MemberAnswers").ToString.Length > 0 Then
                            ' MemberAnswers holds entries split on ";", each "key:answer". For
                            ' example, "3:Yes;5:No" writes Yes under column key Q3 and No under
                            ' Q5. Only the text between the first and second ":" is kept as the
                            ' answer.
                            For Each sList As String In dr("MemberAnswers").ToString.Split(";")
                                sQuesKey = "Q" & sList.Split(":")(0)
                                sAnswer = sList.Split(":")(1)
                                ' Answers whose "Q"+key has no matching column are skipped. A
                                ' matching column's index is used as the subitem index, which
                                ' relies on the cells having been added in column order.
                                If lvCounselMemberQues.Columns.ContainsKey(sQuesKey) Then
                                    lvi.SubItems(lvCounselMemberQues.Columns.IndexOfKey(sQuesKey)).Text = sAnswer
                                End If
                            Next
                        End If

                    End If


                Next
            End If

            ' These counts are in 건 (cases), apart from the member total.
            stCounselQuesList.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")
            stCounselQuesList.fnSetText2("접수 " & RcUserLib.fnFormatComma(iRegister) & "건")
            stCounselQuesList.fnSetText3("처리 " & RcUserLib.fnFormatComma(iWait) & "건")
            stCounselQuesList.fnSetText4("완료 " & RcUserLib.fnFormatComma(iOK) & "건")
            stCounselQuesList.fnSetText5("취소 " & RcUserLib.fnFormatComma(iCancel) & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCounselMemberQues.EndUpdate()
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' 설문조사 
    ''' </summary>
    Private Sub UpdateList_CounselAnswer()
        ' A selected key of 0 means no questionnaire is chosen. Both the answer tally and the
        ' member list are cleared, and no query runs.
        If cboCounselQues.fnGetSelectedKey = 0 Then
            lvCounselQuesAnswer.Items.Clear()
            lvCounselQuesMember.Items.Clear()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Returns one row per distinct answer with how many members gave it, for the chosen
            ' questionnaire within the dtpQuesDate range.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_QUES_ANSWER_SELECT_MEMBER", New SqlParameter() {
                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                        New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                        New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                        New SqlParameter("@QuesKey", cboCounselQues.fnGetSelectedKey),
                        New SqlParameter("@StartDate", dtpQuesDate.fnGetStartDate),
                        New SqlParameter("@EndDate", dtpQuesDate.fnGetEndDate)})

            lvCounselQuesAnswer.BeginUpdate()
            lvCounselQuesAnswer.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvCounselQuesAnswer.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    ' Tag holds only the answer text, not the row, so that text is all that is
                    ' kept with the item.
                    lvi.Tag = dr("AnswerText").ToString
                    lvi.Text = dr("AnswerText").ToString
                    ' The count column shows the number with the "명" suffix.
                    lvi.SubItems.Add(dr("AnswerCount").ToString & "명")
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCounselQuesAnswer.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

        Try
            ' The first answer row is selected so the list has a selection after loading. This
            ' sits in its own Try, whose exceptions are ignored without a report.
            If lvCounselQuesAnswer.Items.Count > 0 Then lvCounselQuesAnswer.Items(0).Selected = True
        Catch ex As Exception
        End Try

    End Sub

#End Region

#End Region

End Class
