' Loads and refreshes the counselling lists of the control for whichever tab is selected. The
' combo boxes and question columns are filled once, and the column captions are relabelled.
' update_list sends the gallery and question tabs straight to their own loaders; the other tabs go
' through BackgroundWorker1, whose DoWork hands all of its work back to the UI thread, checks the
' new-data indicators, and then fills the selected tab's list. The members share intWork and
' intWorkRate for progress, blnReloadPending to queue a rerun after a cancel, and
' dtpLastCheckNewData to throttle the new-data query. FORM_LOAD_COMPLETE_TF must be set before any
' refresh happens.
Imports RiverControl
Imports RiverControl.RcUserLib


Partial Public Class ucCounselList
    Inherits uc00UserControl

    ''' <summary>
    ''' Each source combo is filled first and then passed as the first argument to fnSetComboCopy
    ''' for its sibling combos, so every copy call must stay below the fill of its source.
    ''' </summary>
    Private Sub sbInitCombo()
        Call FUNC_COMBO.fnSetAutoComboMemberStatus(cboMonthlyMemberStatus, False, False)

        Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
        Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroup2)
        Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupQues)
        Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboReserveMemberGroup)
        Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupGallery)
        Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMonthlyMemberGroup)
        Call FUNC_COMBO.fnSetAutoComboTag(cboMonthlyMemberTag, "태그 선택")

        Call FUNC_COMBO.fnSetAutoComboCounselStatus(cboCounselStatus, "접수 상태")
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselStatus, cboCounselStatusQues)

        Call FUNC_COMBO.fnSetAutoComboCounselDiv(cboCounselDiv, "상담 구분")
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselDiv, cboCounselDiv2)
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselDiv, cboCounselDivQues)
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselDiv, cboCounselDivGallery)

        Call FUNC_COMBO.fnSetAutoComboCounselMethod(cboCounselMethod, "상담 방법")
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselMethod, cboCounselMethod2)
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselMethod, cboCounselMethodQues)

        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboCounselUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택")
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselUserName, cboCounselUserName2)
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselUserName, cboCounselUserNameQues)
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselUserName, cboCounselUserNameGallery)
        Call RiverControl.RcCode.fnSetComboCopy(cboCounselUserName, cboMonthlyUserName)

        ' The question combo gets an empty prompt, and its items are then read back to build one
        ' list column per question.
        Call FUNC_COMBO.fnSetAutoComboCounselQues(cboCounselQues, "")

        ' Each question becomes a column of lvCounselMemberQues keyed "Q" plus its QuesKey,
        ' captioned with fnText and 100 pixels wide; for example, QuesKey 7 gives the key "Q7".
        ' With no questions at all, both question tabs are disposed instead.
        If (cboCounselQues.Items.Count > 0) Then
            Dim objRcCode As RcCode
            For Each objRcCode In cboCounselQues.Items
                Call lvCounselMemberQues.Columns.Add("Q" & objRcCode.fnCode("QuesKey").ToString, objRcCode.fnText, 100)
            Next
        Else
            Call tabCounselQues.Dispose()
            Call tabQues.Dispose()
        End If

        ' Every date range on the control starts at the current month, so the first load is
        ' limited to this month's records.
        dtpCounselDate2.fnSetDateThisMonth()
        dtpCounselDate.fnSetDateThisMonth()
        dtpReserveCounselDate.fnSetDateThisMonth()
        dtpCounselDateQues.fnSetDateThisMonth()
        dtpQuesDate.fnSetDateThisMonth()
        dtpCounselDateGallery.fnSetDateThisMonth()
    End Sub

    ''' <summary>
    ''' Captions change only when custom names are set; otherwise the captions from the designer
    ''' stay. The same six names are applied to each of the six lists: counselling, table, reserve,
    ''' monthly, question list and question.
    ''' </summary>
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            chUserNameCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

            chAgeRangeCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chAgeRange.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chAgeRangeReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chAgeRangeMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chAgeRangeQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chAgeRangeQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE

            chMemberNoCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallNameCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            chNickNameCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupCounseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Counseling.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallNameReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            chNickNameReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Reserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallNameMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            chNickNameMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupMonthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Monthly.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallNameQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            chNickNameQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupQuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1QuesList.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNoQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallNameQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            chNickNameQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupQues.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Ques.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

        End If
    End Sub

    ''' <summary>
    ''' Public entry point for a refresh, which goes through the same gating as a tab change.
    ''' </summary>
    Public Sub fnCallRefresh()
        Call update_list()

    End Sub

    ''' <summary>
    ''' intMemberKey is reset to 0 on every tab change, so after switching tabs this does nothing
    ''' until the key is set again.
    ''' </summary>
    Public Sub fnCallMemberInfoPopup()
        If intMemberKey > 0 Then
            Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub


    ''' <summary>
    ''' Nothing loads until FORM_LOAD_COMPLETE_TF is set, so refreshes requested during form load
    ''' are dropped rather than queued.
    ''' </summary>
    Private Sub update_list()
        If FORM_LOAD_COMPLETE_TF Then

            ' While a load is running, a new request asks it to cancel. Another load then starts
            ' when that run completes.
            If BackgroundWorker1.IsBusy Then
                ' The flag is set before the cancel so that RunWorkerCompleted sees it and calls
                ' update_list once more after the current run ends.
                blnReloadPending = True
                Call BackgroundWorker1.CancelAsync()

            Else
                ' The gallery and question tabs are loaded on the calling thread without the
                ' progress panel, so they never set blnReloadPending or fire RunWorkerCompleted.
                If TabControl1.SelectedTab.Name = tabGallery.Name Then
                    Call UpdateList_Gallery()
                ElseIf TabControl1.SelectedTab.Name = tabQues.Name Then
                    Call UpdateList_CounselAnswer()
                Else
                    ' UpdateList_List adds to intWork on every row, so both counters must be
                    ' zeroed here; otherwise a second load would compute rates above 100.
                    intWork = 0
                    intWorkRate = 0.0

                    txtRate.Text = "0"

                    ' The panel stays in front until RunWorkerCompleted hides it.
                    pnlProgress.Visible = True
                    pnlProgress.BringToFront()
                    Call BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Because the whole body is passed to Invoke, the worker thread only waits while the UI thread
    ''' does the query and the fill. The progress events raised during the fill are posted to that
    ''' same busy UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try

            ' The new-data check runs before every worker-driven load, and it throttles itself to
            ' once every five minutes.
            Call update_newdata()

            ' Only the tabs listed here load anything; the gallery and question tabs never reach
            ' the worker, because update_list handles them directly.
            Select Case TabControl1.SelectedTab.Name
                Case tabCounseling.Name
                    Call UpdateList_Counseling()

                Case tabTable.Name
                    Call UpdateList_List()

                Case tabCounselReserve.Name
                    Call UpdateList_CounselReserve()

                Case tabMonthly.Name
                    Call UpdateList_Monthly()

                Case tabCounselQues.Name
                    Call UpdateList_QuesList()

            End Select

        Catch ex As Exception
            ' The error is reported and swallowed, so the run still completes normally and
            ' RunWorkerCompleted can hide the panel and run any pending reload.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

                                 End Sub))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The percentage comes from CInt(intWorkRate) in UpdateList_List, so it stays between 0
        ' and 100.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False ' UI 다시 살림.
        ' The worker is idle once this event fires, so the queued update_list can call
        ' RunWorkerAsync without hitting the busy branch. The flag is cleared first so that the
        ' rerun does not loop.
        If blnReloadPending Then
            blnReloadPending = False
            update_list()
        End If

    End Sub

    ''' <summary>
    ''' Both keys are cleared so that a member or counsel chosen on the previous tab is not acted on
    ''' from the new one.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        intMemberKey = 0
        intCounselKey = 0

        ' The selected tab's name is stored in settings on every switch.
        My.Settings.DEFAULT_TAB_COUNSEL = TabControl1.SelectedTab.Name

        ' Switching tabs refreshes automatically only when the member count is below 1000; larger
        ' databases must refresh through fnCallRefresh.
        If VARS.VARS_MEMBER_COUNT < 1000 Then
            update_list()
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears the icon on the counselling and reserve tabs from counts returned for the
    ''' login user.
    ''' </summary>
    Private Sub update_newdata()
        ' The query runs at most once every five minutes. For example, if the last check was at
        ' 10:00:00, calls at 10:04 are skipped and the first call from 10:05:00 on runs.
        If dtpLastCheckNewData <= Now.AddMinutes(-5) Then
            ' Only hours 7 through 22 pass, so 22:59 checks and 23:00 or 06:59 do not. Skipped
            ' hours do not stamp dtpLastCheckNewData.
            If Not (Now.Hour < 7 Or Now.Hour > 22) Then
                Dim objDt As DataTable
                Dim objDr As DataRow
                Dim objParam(0) As SqlClient.SqlParameter

                Try
                    Cursor = Cursors.WaitCursor

                    objParam(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                    objDt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_APPINFO_SELECT_NEWDATA", objParam)

                    ' A zero count hides the tab icon (-1) and any other count shows image 0. If
                    ' several rows come back, the last row decides.
                    If objDt.Rows.Count > 0 Then
                        For Each objDr In objDt.Rows
                            If objDr("CntCounsel") = 0 Then
                                tabCounseling.ImageIndex = -1
                            Else
                                tabCounseling.ImageIndex = 0
                            End If

                            If objDr("CntCounselReserve") = 0 Then
                                tabCounselReserve.ImageIndex = -1
                            Else
                                tabCounselReserve.ImageIndex = 0
                            End If

                        Next
                    End If

                Catch ex As Exception
                    Call FUNC_COMMON.fnErrorReport(Me.Text, ex)

                Finally
                    ' The time is stamped even when the query fails, so a failing call is not
                    ' retried for another five minutes.
                    dtpLastCheckNewData = Now
                    Cursor = Cursors.Default

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Queries the filtered counselling records into the shared field dt and rebuilds
    ''' lvCounselMember row by row. It also tallies the statuses for the status bar and, for results
    ''' of at most 100 rows, builds strReserveText.
    ''' </summary>
    Private Sub UpdateList_List()
        Dim objLvi As ListViewItem
        Dim objDr As DataRow
        Dim objLsvItem1 As ListViewItem.ListViewSubItem

        Try
            Cursor = Cursors.WaitCursor

            ' The filters are read from the controls at call time. MemberKey comes from
            ' btnCounselSearchMember.Tag, MobileTF is fixed at 0, and ImportantTF is 1 when the
            ' box is checked and -1 otherwise.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT",
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                        New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                        New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", btnCounselSearchMember.Tag),
                        New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroup)),
                        New SqlClient.SqlParameter("@CounselStatus", RcCode.fnGetComboTextValue(cboCounselStatus)),
                        New SqlClient.SqlParameter("@CounselDivName", RcCode.fnGetComboTextValue(cboCounselDiv)),
                        New SqlClient.SqlParameter("@CounselMethod", RcCode.fnGetComboTextValue(cboCounselMethod)),
                        New SqlClient.SqlParameter("@CounselUserName", RcCode.fnGetComboTextValue(cboCounselUserName)),
                        New SqlClient.SqlParameter("@StartDate", dtpCounselDate.fnGetStartDate),
                        New SqlClient.SqlParameter("@EndDate", dtpCounselDate.fnGetEndDate),
                        New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text),
                        New SqlClient.SqlParameter("@MobileTF", CObj(0)),
                        New SqlClient.SqlParameter("@ImportantTF", IIf(chkImportantTF.Checked = True, 1, -1)))

            '-----------------------------------------------------------------------
            lvCounselMember.BeginUpdate()

            lvCounselMember.Items.Clear()
            lvCounselMember.CheckBoxes = False
            lvCounselMember.MultiSelect = False

            Call stMember.fnClear()

            Dim intReserve As Integer = 0
            Dim intWorking As Integer = 0
            Dim intWorkComp As Integer = 0
            Dim intCancel As Integer = 0

            Dim intReserveCnt As Integer = 0
            ' The text is rebuilt from scratch on each load, so it only ever describes the rows
            ' shown now.
            strReserveText = ""

            If dt.Rows.Count > 0 Then
                For Each objDr In dt.Rows
                    ' intWork counts rows across the loop; for example, row 3 of 200 gives a rate
                    ' of 1.5.
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100

                    ' A report is sent only when the whole percent differs from the bar's current
                    ' value. The last row is always reported, so 100 always arrives.
                    If (intWork = dt.Rows.Count) Or (Math.Floor(intWorkRate) <> ProgressBar1.Value) Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    objLvi = lvCounselMember.Items.Add("", 0)
                    objLvi.UseItemStyleForSubItems = False
                    ' The tag keeps an RcCode built from the whole row, so later handlers can read
                    ' any column of the selected record.
                    objLvi.Tag = New RcCode("", objDr)

                    objLvi.Text = objDr("MemberNo").ToString

                    ' Named members show through fnGetName and turn light gray when MemberKey is
                    ' -1; rows with no name show "(모름)" in light gray.
                    If objDr("MemberName").ToString.Length > 0 Then
                        objLsvItem1 = objLvi.SubItems.Add(FUNC_MEMBER.fnGetName(objDr("MemberKey"), objDr("MemberName")))
                        objLsvItem1.ForeColor = IIf(objDr("MemberKey") = -1, Color.LightGray, Color.Black)

                    ElseIf objDr("MemberName").ToString.Length = 0 Then
                        objLsvItem1 = objLvi.SubItems.Add("(모름)")
                        objLsvItem1.ForeColor = Color.LightGray
                    End If

                    objLvi.SubItems.Add(objDr("CallName").ToString)
                    objLvi.SubItems.Add(objDr("NickName").ToString)

                    objLsvItem1 = objLvi.SubItems.Add(objDr("GroupName").ToString)
                    ' GroupBackColor is read as an ARGB integer.
                    objLsvItem1.BackColor = Color.FromArgb(objDr("GroupBackColor"))

                    ' Gender 1 shows as male in blue, 0 as female in orange-red, and any other
                    ' value as unknown in silver.
                    Select Case CInt(objDr("Gender"))
                        Case 1
                            objLsvItem1 = objLvi.SubItems.Add("남")
                            objLsvItem1.ForeColor = Color.DodgerBlue

                        Case 0
                            objLsvItem1 = objLvi.SubItems.Add("여")
                            objLsvItem1.ForeColor = Color.OrangeRed

                        Case Else
                            objLsvItem1 = objLvi.SubItems.Add("모름")
                            objLsvItem1.ForeColor = Color.Silver

                    End Select

                    objLsvItem1 = objLvi.SubItems.Add(objDr("AgeRangeName").ToString)
                    objLsvItem1.ForeColor = Color.FromArgb(objDr("AgeRangeTextColor"))

                    objLvi.SubItems.Add(RcUserLib.fnFormatPhoneNumber(objDr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                    ' "요청", "접수" and "접수완료" all count as received, and "접수완료" is displayed as
                    ' "접수". "처리중", "처리완료" and "취소" each have their own tally.
                    Select Case objDr("CounselStatus").ToString
                        Case "요청"
                            objLsvItem1 = objLvi.SubItems.Add("요청")
                            objLsvItem1.ForeColor = Color.DodgerBlue

                            intReserve += 1

                        Case "접수", "접수완료"
                            objLsvItem1 = objLvi.SubItems.Add("접수")
                            objLsvItem1.ForeColor = Color.OrangeRed

                            intReserve += 1

                        Case "처리중"
                            objLsvItem1 = objLvi.SubItems.Add("처리중")
                            objLsvItem1.ForeColor = Color.MediumSeaGreen

                            intWorking += 1

                        Case "처리완료"
                            objLsvItem1 = objLvi.SubItems.Add("처리완료")
                            objLsvItem1.ForeColor = Color.Gray

                            intWorkComp += 1

                        Case "취소"
                            objLsvItem1 = objLvi.SubItems.Add("취소")
                            objLsvItem1.ForeColor = Color.Gray

                            intCancel += 1

                    End Select

                    objLvi.SubItems.Add(objDr("CounselDivName").ToString)
                    objLvi.SubItems.Add(objDr("CounselMethod").ToString)
                    objLvi.SubItems.Add(objDr("CounselContents").ToString)
                    objLvi.SubItems.Add(objDr("CounselSolution").ToString)

                    objLvi.SubItems.Add(RcUserLib.fnFormatDateTime(objDr("RegDate"), "yyyy-MM-dd HH:mm"))

                    ' Zero minutes leaves the cell blank; 15 shows as "15분".
                    If CInt(objDr("CounselMinute")) = 0 Then
                        objLvi.SubItems.Add("")
                    Else
                        objLvi.SubItems.Add(objDr("CounselMinute").ToString + "분")
                    End If

                    ' A completion date is shown only for records whose status is "처리완료".
                    If objDr("CounselStatus").ToString = "처리완료" Then
                        objLvi.SubItems.Add(RcUserLib.fnFormatDateTime(objDr("CompDate"), "yyyy-MM-dd HH:mm"))
                    Else
                        objLvi.SubItems.Add("")
                    End If

                    ' An "@" marks a row that has an attachment.
                    If objDr("AttachImage").ToString.Length > 0 Then
                        objLsvItem1 = objLvi.SubItems.Add("@")
                        objLsvItem1.ForeColor = Color.MediumSeaGreen

                    Else
                        objLvi.SubItems.Add("")

                    End If

                    ' ImportantTF and CounselTF below are used directly as Boolean conditions.
                    If objDr("ImportantTF") Then
                        objLsvItem1 = objLvi.SubItems.Add("중요")
                        objLsvItem1.ForeColor = Color.OrangeRed

                    Else
                        objLvi.SubItems.Add("")
                    End If

                    objLvi.SubItems.Add(objDr("CounselUserName").ToString)

                    If objDr("CounselTF") Then
                        objLvi.SubItems.Add(RcUserLib.fnFormatDateTime(objDr("CounselReserve"), "yyyy-MM-dd HH:mm"))
                    Else
                        objLvi.SubItems.Add("")

                    End If

                    objLvi = Nothing

                    ' The copyable text is only built when the whole result has 100 rows or fewer;
                    ' the same threshold enables or disables btnCounselText after the loop.
                    If dt.Rows.Count <= 100 Then
                        intReserveCnt += 1
                        strReserveText += intReserveCnt & "." & vbCrLf
                        strReserveText += RcUserLib.fnFormatDateTime(objDr("RegDate"), "yyyy-MM-dd HH:mm") & vbCrLf

                        If objDr("MemberName").ToString.Length > 0 Then
                            strReserveText += FUNC_MEMBER.fnGetName(objDr("MemberKey"), objDr("MemberName")) + " " + RcUserLib.fnFormatPhoneNumber(objDr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) + vbCrLf

                        ElseIf objDr("MemberName").ToString.Length = 0 Then
                            strReserveText += "(모름)" + " " + RcUserLib.fnFormatPhoneNumber(objDr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF) + vbCrLf
                        End If

                        strReserveText += "----------------" + vbCrLf

                        strReserveText += objDr("CounselStatus").ToString + vbCrLf

                        strReserveText += objDr("CounselDivName").ToString + " / "
                        strReserveText += objDr("CounselMethod").ToString + " / "
                        strReserveText += objDr("CounselUserName").ToString + vbCrLf

                        strReserveText += "----------------" + vbCrLf

                        strReserveText += objDr("CounselContents").ToString + vbCrLf

                        If objDr("CounselSolution").ToString.Length > 0 Then
                            strReserveText += "----------------" + vbCrLf
                            strReserveText += objDr("CounselSolution").ToString + vbCrLf
                        End If

                        ' Trims the whole text gathered so far and drops any trailing "/"
                        ' characters. For example, an entry ending "메모 /" plus a line break
                        ' becomes "메모". Two line breaks then separate it from the next entry.
                        strReserveText = strReserveText.Trim.TrimEnd("/"c).Trim
                        strReserveText += vbCrLf + vbCrLf

                    End If

                Next
            End If

            If dt.Rows.Count <= 100 Then
                btnCounselText.Enabled = True
            Else
                btnCounselText.Enabled = False
            End If

            ' The member count is the row count of dt, while the other four counts are the status
            ' tallies from the loop.
            Call stMember.fnSetText1("회원 " & fnFormatComma(dt.Rows.Count) & "명")
            Call stMember.fnSetText2("접수 " & fnFormatComma(intReserve) & "건")
            Call stMember.fnSetText3("처리 " & fnFormatComma(intWorking) & "건")
            Call stMember.fnSetText4("완료 " & fnFormatComma(intWorkComp) & "건")
            Call stMember.fnSetText5("취소 " & fnFormatComma(intCancel) & "건")

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            ' EndUpdate sits in Finally so the list repaints even when filling it throws.
            Call lvCounselMember.EndUpdate()

            Cursor = Cursors.Default

        End Try

    End Sub

End Class
