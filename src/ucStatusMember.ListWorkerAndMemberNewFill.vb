' Drives a member-status screen: a tab change or a public refresh call reaches update_list, which
' starts BackgroundWorker1 only once the form has finished loading. DoWork marshals straight back
' to the UI thread and runs the one UpdateList_ routine that matches the selected tab.
' UpdateList_MemberNew queries a stored procedure for one month and fills the new-member list
' view, reporting progress through the intWork and intWorkRate counters that update_list resets.
' On completion the progress panel is hidden, and a reload requested during a busy run is started
' then. sbInitCustomName relabels headers, tabs and a chart title when custom field names are
' configured.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib

Partial Public Class ucStatusMember
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Acts only when custom names are switched on; otherwise the designer labels stay. Each custom
    ''' name goes to the matching column in every list that has it, so the same field reads alike on
    ''' all tabs.
    ''' </summary>
    Private Sub sbInitCustomName()

        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then

            ' The chart title is built from the custom age-range name plus a fixed suffix, so it
            ' follows whatever that name is set to.
            Me.Chart2.Titles(0).Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE & " 분포"

            Me.chUserNamePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            Me.chUserNamePaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

            Me.chAgeRangeNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangeSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chAgeRangePaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE

            Me.chMemberNoNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1New.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            Me.chMobile2New.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2
            Me.chTelNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM
            Me.chFaxNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM
            Me.chBirthNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH
            Me.chEtc1New.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            Me.chEtc2New.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2
            Me.chMemberPointNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
            Me.chRegReasonNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            Me.chAdverChannelNew.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL

            Me.chMemberNoSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNameSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNameSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNameSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1Secede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            Me.chMobile2Secede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2
            Me.chTelSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM
            Me.chFaxSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM
            Me.chBirthSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH
            Me.chEtc1Secede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            Me.chEtc2Secede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2
            Me.chMemberPointSecede.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT

            Me.chMemberNoPayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNamePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNamePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNamePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupPayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1Payment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            Me.chMemberNoPaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            Me.chMemberNamePaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            Me.chCallNamePaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            Me.chNickNamePaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            Me.chMemberGroupPaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.chMobile1PaymentRe.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            Me.tabRegReason.Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            Me.chRegReason.Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            Me.tabAdverChannel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL
            Me.chAdverChannel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL

        End If

    End Sub

    ''' <summary>
    ''' Public entry for reloading the current tab; it goes through update_list and so obeys the
    ''' same load-complete and busy checks.
    ''' </summary>
    Public Sub fnCallRefresh()

        update_list()

    End Sub

    ''' <summary>
    ''' intMemberKey is reset to zero on every tab change, so the popup stays closed until a member
    ''' is selected again.
    ''' </summary>
    Public Sub fnCallMemberInfoPopup()

        If intMemberKey > 0 Then
            FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
        End If

    End Sub

    Private Sub update_list()

        ' Requests made before FORM_LOAD_COMPLETE_TF is set are dropped, not queued.
        If FORM_LOAD_COMPLETE_TF Then

            If BackgroundWorker1.IsBusy = True Then
                ' While a load is running this requests cancellation and marks a reload, which
                ' starts when the running load completes.
                blnReloadPending = True
                BackgroundWorker1.CancelAsync()
            Else
                ' The counters are shared with the fill routines and must start at zero on each
                ' run, or the computed percentage would carry over from the previous load.
                intWork = 0
                intWorkRate = 0
                txtRate.Text = "0"

                pnlProgress.Visible = True
                pnlProgress.BringToFront()

                BackgroundWorker1.RunWorkerAsync()
            End If

        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists and charts are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try

            ' Tabs are matched by Name, and only one routine runs per load; a tab that matches
            ' none leaves the run empty, and completion still hides the panel.
            If TabControl1.SelectedTab.Name = tabMemberNew.Name Then

                UpdateList_MemberNew()

            ElseIf TabControl1.SelectedTab.Name = tabMemberSecede.Name Then

                UpdateList_MemberSecede()

            ElseIf TabControl1.SelectedTab.Name = tabPaymentSecede.Name Then

                UpdateList_PaymentSecede()

            ElseIf TabControl1.SelectedTab.Name = tabPaymentRe.Name Then

                UpdateList_PaymentRe()

            ElseIf TabControl1.SelectedTab.Name = TabPage3.Name Then

                UpdateList_MemberPie()

            ElseIf TabControl1.SelectedTab.Name = tabMonthMember.Name Then

                UpdateList_MemberMonthly()

            ElseIf TabControl1.SelectedTab.Name = tabRegReason.Name Then

                UpdateList_RegReason()

            ElseIf TabControl1.SelectedTab.Name = tabAdverChannel.Name Then

                UpdateList_AdverChannel()

            End If

        Catch ex As Exception
            ' Errors are reported here and not rethrown, so the worker still completes and
            ' RunWorkerCompleted hides the panel.
            fnErrorReport(Me.Text, ex)
        End Try
                                 End Sub))
    End Sub

    ''' <summary>
    ''' txtRate echoes the bar's value, so both always show the same whole percentage.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False
        ' The flag is cleared before restarting so a single pending request causes exactly one
        ' more load, and a request made during that load can set it again.
        If blnReloadPending Then
            blnReloadPending = False
            update_list()
        End If
    End Sub


    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged


        ' Clearing both keys keeps a member picked on the previous tab from being used by the
        ' popup or other actions on the new one.
        Me.intMemberKey = 0
        Me.intMemberDataKey = 0

        update_list()

    End Sub

    Private Sub UpdateList_MemberNew()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only the year and month of the picker's start date are sent, so a start date of the
            ' 15th returns the same rows as the 1st of that month; the user key and the two access
            ' flags are passed alongside.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_DETAIL" _
                                            , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                            , New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF) _
                                            , New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF) _
                                            , New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY) _
                                            , New SqlParameter("@RegDateYear", CDate(dtpMemberDate.fnGetStartDate()).Year) _
                                            , New SqlParameter("@RegDateMonth", CDate(dtpMemberDate.fnGetStartDate()).Month))

            ' BeginUpdate pauses redrawing while rows are added; the matching EndUpdate sits in
            ' Finally so redrawing resumes even if the query or the fill throws.
            lvStatusMemberNew.BeginUpdate()
            lvStatusMemberNew.Items.Clear()

            ' With no rows the list is left empty and the footer still shows a count of zero.
            If dt.Rows.Count > 0 Then
                Dim id As DataRow
                With lvStatusMemberNew
                    For Each id In dt.Rows

                        intWork += 1
                        ' The rate is the share of rows processed so far as a percentage; with 4
                        ' rows it steps through 25, 50, 75 and 100.
                        intWorkRate = intWork / dt.Rows.Count * 100

                        ' A report is sent only when the whole percentage differs from what the
                        ' bar shows, or on the last row, so the final 100 is never skipped.
                        If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                        ' The image index comes from Gender: 1 gives image 10, 0 gives image 9,
                        ' and any other value gives image 0.
                        With .Items.Add("", IIf(id("Gender") = 1, 10, IIf(id("Gender") = 0, 9, 0)))
                            ' Without this the sub-item colors set below would be replaced by the
                            ' item's own style.
                            .UseItemStyleForSubItems = False
                            ' The row travels with the item in its Tag, so a handler working on
                            ' the selected item can read any column without another query.
                            .Tag = New RcCode("", id)
                            .Text = id("MemberNo").ToString
                            ' A blank name shows a light-gray placeholder in place of the
                            ' formatted name.
                            If id("MemberName").ToString.Length > 0 Then
                                .SubItems.Add(fnGetName(id("MemberKey"), id("MemberName")))
                            Else
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            End If
                            .SubItems.Add(id("CallName").ToString)
                            .SubItems.Add(id("NickName").ToString)
                            ' The group cell's background is taken from the integer color value
                            ' stored in the row.
                            .SubItems.Add(id("GroupName").ToString).BackColor = Color.FromArgb(id("GroupBackColor"))
                            ' Gender text is colored per value; anything other than 1 or 0 falls
                            ' to the silver "unknown" text.
                            Select Case CInt(id("Gender"))
                                Case 1
                                    .SubItems.Add("남").ForeColor = Color.DodgerBlue
                                Case 0
                                    .SubItems.Add("여").ForeColor = Color.OrangeRed
                                Case Else
                                    .SubItems.Add("모름").ForeColor = Color.Silver
                            End Select

                            .SubItems.Add(id("AgeRangeName").ToString).ForeColor = Color.FromArgb(id("AgeRangeTextColor"))


                            ' Only the two mobile numbers take the list-masking setting; phone and
                            ' fax are formatted without it.
                            .SubItems.Add(fnFormatPhoneNumber(id("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            .SubItems.Add(fnFormatPhoneNumber(id("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            .SubItems.Add(fnFormatPhoneNumber(id("TelNum").ToString))
                            .SubItems.Add(fnFormatPhoneNumber(id("FaxNum").ToString))
                            .SubItems.Add(fnFormatBirthday(id("BirthYear"), id("BirthMonth"), id("BirthDay"), False))
                            .SubItems.Add(id("EtcInfo1").ToString)
                            .SubItems.Add(id("EtcInfo2").ToString)
                            .SubItems.Add(fnFormatComma(id("MemberPoint")))
                            .SubItems.Add(id("RegReason").ToString).ForeColor = Color.FromArgb(id("RegReasonTextColor"))
                            .SubItems.Add(id("AdverChannel").ToString).ForeColor = Color.FromArgb(id("AdverChannelTextColor"))
                            ' Sub-items must be added in the list view's column order; inserting
                            ' or dropping one shifts every later value into the wrong column.
                            .SubItems.Add(fnFormatDate(id("RegDate")))

                        End With

                    Next
                End With

            End If

            stStatusMemberNew.fnClear()
            ' The footer shows the row count followed by a unit suffix, and it is rewritten after
            ' every load.
            stStatusMemberNew.fnSetText1(dt.Rows.Count & "명")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvStatusMemberNew.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
