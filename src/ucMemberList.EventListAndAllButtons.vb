' Fills the event list with members' anniversaries and wires the buttons of the all-member and
' term tabs. UpdateList_Event sends the current event filters to a stored procedure and builds one
' row per record. It caps the rows shown when the result is large and reports progress through
' BackgroundWorker1. Most buttons act on the class fields intMemberKey and intMemberDataKey, which
' are set elsewhere in the class. A button calls update_list only when its dialog or helper
' reports success, so the lists reload only after something has changed.
Imports RiverControl

Partial Public Class ucMemberList
    Inherits uc00UserControl

    ''' <summary>
    ''' 이벤트
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateList_Event()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim cRow As DataRow
            ' Each filter control supplies one procedure parameter. Percent signs are removed from
            ' the keyword before it is passed, so a typed % reaches the procedure as nothing.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ANNIDAY_SELECT", _
                                              New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                              New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                              New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                              New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY), _
                                              New SqlClient.SqlParameter("@EventDiv", RcCode.fnGetComboValue(cboEventDiv)), _
                                              New SqlClient.SqlParameter("@EventMonth", cboEventMonth.fnGetSelectedKey()), _
                                              New SqlClient.SqlParameter("@EventDay", cboEventDay.fnGetSelectedKey()), _
                                              New SqlClient.SqlParameter("@MemberStatus", cboMemberStatusEvent.fnGetSelectedKey()), _
                                              New SqlClient.SqlParameter("@MemberGroupKey", cboMemberGroupEvent.fnGetSelectedKey()), _
                                              New SqlClient.SqlParameter("@MemberTagKey", cboMemberTagEvent.fnGetSelectedKey()), _
                                              New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameEvent)), _
                                              New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeywordEvent.Text.Replace("%", "")) _
                                            )

            lvMemberListEvent.BeginUpdate()
            lvMemberListEvent.Items.Clear()

            ' The display limit starts at the full row count. It drops to 1000 only when more than
            ' 2000 rows come back. With 2500 rows, setting 0 asks the user and lowers the limit
            ' only on Yes, setting 1 always lowers it, and any other setting shows all 2500. With
            ' 2000 rows or fewer, every row is shown.
            intWorkMax = dt.Rows.Count
            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." & vbCrLf & "일부 검색 결과만 표시할까요?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        intWorkMax = 1000
                    End If
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                For Each cRow In dt.Rows
                    ' The loop stops once the counter reaches the limit. The notice appears only
                    ' when rows were actually left out, so a result of exactly the limit stops
                    ' silently.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", MsgBoxStyle.Information)
                        End If
                        Exit For
                    End If

                    intWork += 1
                    ' The percentage is measured against the smaller of the limit and the row
                    ' count. For example, the 250th row of a 1000-row cap gives 25.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100
                    ' Progress is reported only when the whole percent changes from the bar's
                    ' current value, or on the last row. This keeps ReportProgress from being
                    ' called for every row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index follows gender: 10 for 1, 9 for 0 and 0 for any other value.
                    ' The Tag keeps the whole source row wrapped in an RcCode, and other handlers
                    ' read fields back from it through fnCode.
                    With lvMemberListEvent.Items.Add("", IIf(cRow("Gender") = 1, 10, IIf(cRow("Gender") = 0, 9, 0)))
                        ' Turning this off is required for ListView to honour the per-subitem
                        ' ForeColor and BackColor values set below.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", cRow)
                        .Text = cRow("MemberNo").ToString

                        ' A blank name shows a grey placeholder. A real name is passed through
                        ' fnGetName and is greyed only when MemberKey is -1.
                        If cRow("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(cRow("MemberKey"), cRow("MemberName"))).ForeColor = IIf(cRow("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf cRow("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(cRow("CallName").ToString)
                        .SubItems.Add(cRow("NickName").ToString)
                        ' GroupBackColor holds an ARGB integer, which is turned into the cell
                        ' background here.
                        .SubItems.Add(cRow("GroupName").ToString).BackColor = Color.FromArgb(cRow("GroupBackColor"))

                        Select Case CInt(cRow("Gender"))
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue()
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed()
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver()
                        End Select

                        ' The age range text uses its own colour, which also comes from an ARGB
                        ' integer in the row.
                        .SubItems.Add(cRow("AgeRangeName").ToString()).ForeColor = Color.FromArgb(cRow("AgeRangeTextColor"))
                        .SubItems.Add(RcUserLib.fnCalcAge(cRow("EventYear"), cRow("EventMonth"), cRow("EventDay")))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(cRow("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))

                        ' Event type 1 and 2 use the configured birthday and wedding labels. Every
                        ' other type shows the row's own EventName.
                        Select Case CInt(cRow("EventDiv"))
                            Case 1
                                .SubItems.Add(CUSTOM_NAME_BIRTH)
                            Case 2
                                .SubItems.Add(CUSTOM_NAME_WEDDING)
                            Case Else
                                .SubItems.Add(cRow("EventName").ToString)
                        End Select

                        .SubItems.Add(RcUserLib.fnFormatBirthday(cRow("EventYear"), cRow("EventMonth"), cRow("EventDay"), False))
                        ' A lunar event adds a red label and the EventDate column as a second
                        ' date. A solar event adds a blank cell instead, so the memo still lands
                        ' in the last column.
                        If cRow("LunarTF") Then
                            .SubItems.Add("음력").ForeColor = Color.OrangeRed()
                            .SubItems.Add(RcUserLib.fnFormatDate(cRow("EventDate")))
                        Else
                            .SubItems.Add("양력").ForeColor = Color.DodgerBlue()
                            .SubItems.Add("")
                        End If
                        .SubItems.Add(cRow("EtcMemo").ToString())

                    End With
                Next

            End If

            statusEvent.fnClear()
            ' The status bar shows the full row count from the query, even when fewer rows were
            ' added to the list.
            statusEvent.fnSetText1("회원 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "명")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemberListEvent.EndUpdate()

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnRefresh0_Click(sender As Object, e As EventArgs) Handles btnAllRefresh.Click
        update_list()
    End Sub

    Private Sub txtMemberSearch0_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchAll.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberSearch0_Click(sender As Object, e As EventArgs) Handles btnMemberSearchAll.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Three buttons share one detail-search dialog. The list reloads only when the dialog closes
    ''' with OK.
    ''' </summary>
    Private Sub btnMemberSearchDetailAll_Click(sender As Object, e As EventArgs) Handles btnMemberSearchDetailAll.Click, btnMemberSearchDetailModify.Click, btnMemberSearchDetailPrivacy.Click
        If frmSearchDetail.ShowDialog = DialogResult.OK Then
            update_list()
        End If
    End Sub

    Private Sub btnMemberAdd0_Click(sender As Object, e As EventArgs) Handles btnMemberAddAll.Click
        ' A result above zero from fnMemberAdd triggers the reload.
        If fnMemberAdd(Me.ParentForm, My.Settings.CONFIG_MEMBER_ADD_MODE, 0, "") > 0 Then
            update_list()
        End If
    End Sub

    Private Sub btnMemberModify0_Click(sender As Object, e As EventArgs) Handles btnMemberModifyAll.Click
        ' Modify and popup do not reload the list here.
        fnMemberModify(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberInfoPopup0_Click(sender As Object, e As EventArgs) Handles btnAllMemberInfoPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub lvMember0_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListAll.DoubleClick
        ' Double-click behaviour follows VARS_DOUBLE_POPUP: 1 opens modify, 2 opens the popup, and
        ' any other value does nothing.
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(Me.ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub

    Private Sub btnMemberRemove0_Click(sender As Object, e As EventArgs) Handles btnMemberRemoveAll.Click
        sbMemberRemove()
    End Sub

    Private Sub sbMemberRemove()
        ' A key of 0 means no member is selected. In test mode, member key 1 is blocked from
        ' removal.
        If intMemberKey = 0 Then
            ShowMsg("삭제할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)

        ElseIf VARS_LOGIN_TEST_MODE_TF = True AndAlso intMemberKey = 1 Then
            ShowMsg("선택한 테스트용 회원 정보는 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)

        Else
            Try
                ' Using disposes the removal form after it closes. On OK the selected key is
                ' cleared to 0 before reloading, so later buttons do not act on the removed
                ' member.
                Using frmRemove As New frmMemberRemove(intMemberKey)
                    If frmRemove.ShowDialog() = DialogResult.OK Then
                        intMemberKey = 0
                        update_list()
                    End If
                End Using

            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try

        End If
    End Sub

    Private Sub btnPaymentAddService_Click(sender As Object, e As EventArgs) Handles btnPaymentAddService.Click
        If fnMemberPaymentServiceAdd(Me.ParentForm, intMemberKey) Then
            update_list()
        End If
    End Sub

    Private Sub btnPaymentAdd_Click(sender As Object, e As EventArgs) Handles btnPaymentAdd.Click
        If fnMemberPaymentAdd(Me.ParentForm, intMemberKey, 0, 0, -1) Then
            update_list()
        End If
    End Sub

    Private Sub btnReserveAdd_Click(sender As Object, e As EventArgs) Handles btnReserveAdd.Click
        If fnMemberReserveAdd(Me.ParentForm, intMemberKey, 0) Then
            update_list()
        End If
    End Sub


    Private Sub btnCounselAdd_Click(sender As Object, e As EventArgs) Handles btnCounselAdd.Click
        If fnMemberCounselAdd(Me.ParentForm, intMemberKey, 0) Then
            update_list()
        End If
    End Sub

    Private Sub btnMemberAttend_Click(sender As Object, e As EventArgs) Handles btnMemberAttend.Click
        If fnMemberAttendAdd(Me.ParentForm, intMemberKey, 0) Then
            update_list()
        End If
    End Sub

    Private Sub btnMemberPoint_Click(sender As Object, e As EventArgs) Handles btnMemberPoint.Click
        If fnMemberPointAdd(Me.ParentForm, intMemberKey, 0) Then
            update_list()
        End If
    End Sub

    Private Sub btnTagSet_Click(sender As Object, e As EventArgs) Handles btnTagSet.Click
        sbMemberTagSet()
    End Sub

    Private Sub btnAllCall_Click(sender As Object, e As EventArgs) Handles btnAllCall.Click
        ' The number is read from the Mobile1 field of the first selected row's Tag. A call is
        ' refused while phone masking is on, because the stored value may then be masked.
        If lvMemberListAll.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If VARS_MOBILE_MASK_INFO_TF Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
        Else
            sbKtCall(RcCode.fnCtype(lvMemberListAll.SelectedItems(0).Tag).fnCode("Mobile1"))
        End If
    End Sub

    Private Sub sbKtCall(ByVal strPhoneNumber As String)
        If strPhoneNumber.Length = 0 Then
            ShowMsg("전화번호가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Dots, underscores, hyphens and spaces are stripped, so "02.123-4567" becomes
            ' "021234567" before the event is raised.
            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            ' The actual call is left to whatever handles MemberPhoneCall, which receives the
            ' member key and the cleaned number.
            RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberSmsSend0_Click(sender As Object, e As EventArgs) Handles btnAllSms.Click
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListAll, False)
    End Sub

    Private Sub btnEmailSend_Click(sender As Object, e As EventArgs) Handles btnEmailSend.Click
        fnMemberEmailSend(Me.ParentForm, intMemberKey, lvMemberListAll)
    End Sub

    Private Sub btnAllFormPrint_Click(sender As Object, e As EventArgs) Handles btnAllFormPrint.Click
        ' Both a member key and a selected row are required, because the name and numbers come
        ' from the selected row's Tag. Or evaluates both tests.
        If intMemberKey = 0 Or lvMemberListAll.SelectedItems.Count = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                With RcCode.fnCtype(lvMemberListAll.SelectedItems(0).Tag)
                    fnMemberFormPrint(Me.ParentForm, intMemberKey, .fnCode("MemberName"), .fnCode("Mobile1"), .fnCode("FaxNum"), intMemberDataKey)
                End With
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnMemberExcel0_Click(sender As Object, e As EventArgs) Handles btnAllExcel.Click
        ' After the export, a work entry is recorded with fnAddWorking.
        RcExcel.fnExcelOutput(lvMemberListAll, "회원현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "회원 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnMemberPrint0_Click(sender As Object, e As EventArgs) Handles btnAllPrint.Click
        ' The printout header takes the selected group and user text and the current item count of
        ' the all-member list.
        Dim cRcPrint As New RcPrintV2(lvMemberListAll, "회원목록", "", cboMemberGroupAll.fnGetSelectedText, cboUserNameAll.fnGetSelectedText, lvMemberListAll.Items.Count & "명", VARS_LOGIN_COMPANY_TITLE, True)
        cRcPrint.sbPrintDocument()
    End Sub

    Private Sub btnRefreshTerm_Click(sender As Object, e As EventArgs) Handles btnRefreshTerm.Click
        update_list()
    End Sub

    Private Sub txtMemberSearchTerm_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchTerm.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberSearchTerm_Click(sender As Object, e As EventArgs) Handles btnMemberSearchTerm.Click
        update_list()
    End Sub

    Private Sub btnMemberInfoPopupTerm_Click(sender As Object, e As EventArgs) Handles btnMemberInfoPopupTerm.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub lvMemberListTerm_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListTerm.DoubleClick
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(Me.ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub

    Private Sub btnPaymentModifyTerm_Click(sender As Object, e As EventArgs) Handles btnPaymentModifyTerm.Click
        sbPaymentModify()
    End Sub

    Private Sub sbPaymentModify()
        ' A data key of 0 means no sales record is selected. The list reloads only when the modify
        ' helper returns True.
        If intMemberDataKey = 0 Then
            ShowMsg("수정할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If fnMemberPaymentModify(Me.ParentForm, intMemberKey, intMemberDataKey) Then
                update_list()
            End If
        End If
    End Sub


    Private Sub btnPaymentRemoveTerm_Click(sender As Object, e As EventArgs) Handles btnPaymentRemoveTerm.Click
        sbPaymentRemove()
    End Sub

End Class
