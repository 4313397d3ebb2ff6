' Fills two member list views, one showing addresses and one showing tags, from stored procedures
' filtered by each view's own combo boxes and search box. Both methods share the class fields dt,
' intWork, intWorkMax, intWorkRate and intMemberKey with the rest of the class. Each method runs
' the procedure, then decides how many rows to show, asking the user or reading a setting when
' there are more than 2000. It then adds one list item per sorted row, reports progress through
' BackgroundWorker1, and writes the total member count to the view's status bar.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

    '============================================================================================================================================================
    '= Member List - Addr (SQL) -- MEMBER SELECT =========================================================================================================
    '============================================================================================================================================================
    Private Sub UpdateList_MemberAddr()
        ' Builds the address view. The cursor and the list's update state are restored in Finally,
        ' so a failed query or a bad row still leaves the control usable.
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces the shared dt, which the rest of the method reads. Any %
            ' characters are removed from the typed keyword before it is sent.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                       New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                                                       New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                                                       New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                                                       New SqlClient.SqlParameter("@MemberStatus", cboMemberStatusAddr.fnGetSelectedKey),
                                                                                       New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupAddr)),
                                                                                       New SqlClient.SqlParameter("@MemberTagKey", cboMemberTagAddr.fnGetSelectedKey),
                                                                                       New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameAddr)),
                                                                                       New SqlClient.SqlParameter("@AgeRange", RcCode.fnGetComboValue(cboAgeRangeAddr)),
                                                                                       New SqlClient.SqlParameter("@Gender", RcCode.fnGetComboValue(cboGenderAddr)),
                                                                                       New SqlClient.SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(cboRegReasonAddr)),
                                                                                       New SqlClient.SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(cboAdverChannelAddr)),
                                                                                       New SqlClient.SqlParameter("@SearchKeyword", txtMemberSearchAddr.Text.Replace("%", "")))

            ' BeginUpdate stops the list from repainting while hundreds of items are added. The
            ' matching EndUpdate is in Finally.
            lvMemberListAddr.BeginUpdate()
            lvMemberListAddr.Items.Clear()

            ' The display cap starts as the full row count and is lowered to 1000 only in the
            ' branches below.
            intWorkMax = dt.Rows.Count

            ' Results over 2000 rows are capped in one of two ways. Setting 0 asks the user and
            ' caps only on Yes, and setting 1 always caps. Any other setting value leaves every
            ' row shown. For example, 2500 rows under setting 1 gives intWorkMax 1000.
            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' An empty filter with VARS_DEFAULT_SORT returns every row in sort order, so a
                ' capped list shows the first 1000 rows of that order.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)

                    ' The count starts from whatever intWork holds on entry, so it must be zero
                    ' for intWorkMax rows to appear. With a cap of 1000, the check fires on the
                    ' 1001st row. The notice appears only when rows were actually dropped.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If

                        Exit For
                    End If

                    intWork += 1

                    ' The percentage is measured against the number of rows that will really be
                    ' shown. For example, row 500 of a 1000-row cap gives 500 / 1000 * 100 = 50.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' Progress is reported only when the whole-number percent changes or on the
                    ' last row of the full set. This keeps calls to about one per percent instead
                    ' of one per row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' The image index is chosen by gender: 1 gives 10, 0 gives 9, and anything
                    ' else gives 0.
                    With lvMemberListAddr.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        ' Turning off the item style lets each sub-item keep its own fore and back
                        ' colors, which are set below.
                        .UseItemStyleForSubItems = False
                        ' The item's Tag holds an RcCode built from the source row, so the whole
                        ' row travels with the item.
                        .Tag = New RcCode("", dr)
                        ' The check box marks members whose address field is not empty.
                        If dr("MemberAddr").ToString.Length > 0 Then
                            .Checked = True
                        End If
                        .Text = dr("MemberNo").ToString

                        ' The two branches are exact opposites, so exactly one name cell is always
                        ' added and the later columns stay aligned. A MemberKey of -1 is drawn in
                        ' light gray.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is read as a single packed ARGB integer for the cell
                        ' background.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ' Only 0 and 1 have their own labels. Any other gender code shows the
                        ' unknown label in silver.
                        Select Case CInt(dr("Gender"))
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        ' The age-range text color comes from the row as a packed ARGB integer.
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))

                        ' The age is worked out from the three birth date parts by
                        ' RcUserLib.fnCalcAge.
                        .SubItems.Add(RcUserLib.fnCalcAge(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay")))

                        ' VARS_MOBILE_MASK_LIST_TF is passed along so the formatter decides
                        ' whether to mask the number.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(dr("MemberZip").ToString)
                        .SubItems.Add(dr("MemberAddr").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                        ' The member held in intMemberKey is reselected after the rebuild, so the
                        ' user's current selection survives a refresh.
                        If intMemberKey = CInt(dr("MemberKey")) Then
                            .Selected = True
                        End If
                    End With
                Next
            End If

            ' The status shows dt.Rows.Count, not the number displayed. For example, 2500 rows
            ' capped at 1000 still reads as 2,500 members.
            statusAddr.fnClear()
            statusAddr.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

        Catch ex As Exception
            ' Errors are passed to fnErrorReport with the control's text instead of being thrown
            ' to the caller.
            fnErrorReport(Me.Text, ex)
        Finally
            ' This runs even after an error, so the list never stays in update mode.
            lvMemberListAddr.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '============================================================================================================================================================
    '= Member List - Tag (SQL) -- MEMBER SELECT ==========================================================================================================
    '============================================================================================================================================================
    Private Sub UpdateList_MemberListTag()
        ' Builds the tag view with the same flow as the address view. It fills its own combo
        ' boxes, list and status bar, and it adds a user name column and a tag list column.
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces the shared dt, and % characters are removed from the keyword
            ' here as well.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_LIST_TAG", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                     New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                                                     New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                                                     New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                                                     New SqlClient.SqlParameter("@MemberStatus", cboMemberStatusTag.fnGetSelectedKey),
                                                                                     New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameTag)),
                                                                                     New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupTag)),
                                                                                     New SqlClient.SqlParameter("@MemberTagKey", cboMemberTagTag.fnGetSelectedKey),
                                                                                     New SqlClient.SqlParameter("@AgeRange", RcCode.fnGetComboValue(cboAgeRangeTag)),
                                                                                     New SqlClient.SqlParameter("@Gender", RcCode.fnGetComboValue(cboGenderTag)),
                                                                                     New SqlClient.SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(cboRegReasonTag)),
                                                                                     New SqlClient.SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(cboAdverChannelTag)),
                                                                                     New SqlClient.SqlParameter("@SearchKeyword", txtMemberSearchTag.Text.Replace("%", "")))
            lvMemberListTag.BeginUpdate()
            lvMemberListTag.Items.Clear()

            ' The cap rules match the address view: above 2000 rows, setting 0 asks the user and
            ' setting 1 always limits the list to 1000.
            intWorkMax = dt.Rows.Count

            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                ' Rows are read in VARS_DEFAULT_SORT order, so a cap keeps the earliest rows in
                ' that order.
                For Each dr As DataRow In dt.Select("", VARS_DEFAULT_SORT)
                    ' This relies on intWork starting at zero. Reaching the cap ends the loop, and
                    ' the notice appears only when rows were left out.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If
                        Exit For
                    End If

                    intWork += 1

                    ' The percent is based on the displayed row count. For example, 250 of 400
                    ' rows gives 62.5.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100

                    ' Progress is reported only when the whole percent changes or on the last row
                    ' of an uncapped result.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' Gender 1 maps to image 10, gender 0 to image 9, and any other value to image
                    ' 0.
                    With lvMemberListTag.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' Unlike the address view, no check state is set here.
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString

                        ' Exactly one name cell is added either way, which keeps the columns
                        ' aligned.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ' Gender codes other than 0 and 1 fall through to a silver unknown label.
                        Select Case CInt(dr("Gender"))
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        .SubItems.Add(RcUserLib.fnCalcAge(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay")))
                        .SubItems.Add(dr("UserName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        ' The tag list text from the procedure is shown as one cell.
                        .SubItems.Add(dr("MemberTagList").ToString)

                        ' The previously selected member is highlighted again if it is still in
                        ' the result.
                        If intMemberKey = CInt(dr("MemberKey")) Then
                            .Selected = True
                        End If
                    End With
                Next
            End If

            statusMemberTag.fnClear()
            ' The count here is also the full result size, even when the list was capped.
            statusMemberTag.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Ends the batch update whether or not an error occurred.
            lvMemberListTag.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
