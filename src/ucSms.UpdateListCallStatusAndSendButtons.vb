' Partial ucSms code that fills the per-day call-status list and chart, and handles the member
' list and message-composition buttons of the SMS screen. The call-status refresh queries by the
' logged-in user and a date range, then writes each day's row to both the list view and three
' chart series while reporting progress through BackgroundWorker1. The search buttons, Enter in
' the keyword box and an OK from the detail-search dialog all go through update_list. The
' auto-check buttons set or clear check marks on lvSmsMember from the row held in each item's Tag.
' The saved-message, recharge and sender-list handlers reload UcMsgBox1 and the sender combos and
' re-evaluate whether btnSmsSend is enabled.
Imports System.Data.SqlClient
Imports RenriLia.FUNC_COMBO
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_BOARD
Imports RenriLia.FUNC_SCHEDULE
Imports RenriLia.FUNC_MEMBER
Imports System.Windows.Forms.DataVisualization.Charting
Imports RenriLia.PROC_Msg
Imports RiverControl
Imports RiverControl.RcCode

Partial Public Class ucSms
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds lvSmsCallStatus and chartCall from one result set, one list row and three chart
    ''' points per returned day.
    ''' </summary>
    Private Sub UpdateList_CallStatus()
        Try

            Me.Cursor = Cursors.WaitCursor
            ' The date range comes from dtpCallStatusDate's start and end dates, and the result
            ' goes into the shared dt field.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_SELECT_STATUS", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                       New SqlParameter("@StartDate", dtpCallStatusDate.fnGetStartDate),
                                                       New SqlParameter("@EndDate", dtpCallStatusDate.fnGetEndDate))

            lvSmsCallStatus.BeginUpdate()
            lvSmsCallStatus.Items.Clear()

            ' BeginInit here is paired with EndInit in Finally, so the chart finishes initialising
            ' even if a row fails.
            With chartCall
                .BeginInit()
                .Series("Series1").Points.Clear()
                .Series("Series2").Points.Clear()
                .Series("Series3").Points.Clear()
            End With

            Dim intrefund As Integer = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' intWork counts rows across calls and is not reset here. With 3 rows the
                    ' rates run 33.3, 66.7 and 100.
                    intWork += 1
                    intWorkRate = CSng(intWork / dt.Rows.Count * 100)

                    ' Progress is reported only when the whole-number rate differs from
                    ' ProgressBar1's value or the last row is reached, so repeated identical
                    ' reports are skipped.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    With lvSmsCallStatus.Items.Add("", 0)

                        ' This must be False, otherwise the item's style overrides the green, blue
                        ' and red sub-item colours set below.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("RegDay") & "일"
                        .SubItems.Add(dr("InCount").ToString).ForeColor = Color.MediumSeaGreen
                        .SubItems.Add(dr("OutCount").ToString).ForeColor = Color.RoyalBlue
                        .SubItems.Add(dr("MissCount").ToString).ForeColor = Color.OrangeRed

                        .SubItems.Add(dr("CallCount").ToString)

                        ' Total call time divided by 60 and rounded with Math.Round's default
                        ' to-even rule, so 150 gives 2.5 and becomes 2. A result of zero leaves
                        ' the cell blank.
                        intrefund = Math.Round(dr("CallTime") / 60)

                        If intrefund = 0 Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(intrefund.ToString)
                        End If

                        ' A zero call count skips the division and leaves the average cell blank.
                        If dr("CallCount") = 0 Then
                            intrefund = 0
                        Else
                            ' Average per call, e.g. CallTime 150 over CallCount 2 gives 150/60/2
                            ' = 1.25, shown as 1.
                            intrefund = Math.Round(dr("CallTime") / 60 / dr("CallCount"))
                        End If

                        If intrefund = 0 Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(intrefund.ToString)
                        End If

                        ' Series1 to Series3 plot incoming, outgoing and missed counts against the
                        ' day number, matching the three coloured columns.
                        chartCall.Series("Series1").Points.AddXY(CInt(dr("RegDay")), CInt(dr("InCount")))
                        chartCall.Series("Series2").Points.AddXY(CInt(dr("RegDay")), CInt(dr("OutCount")))
                        chartCall.Series("Series3").Points.AddXY(CInt(dr("RegDay")), CInt(dr("MissCount")))

                    End With

                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate in Finally restores list drawing on every path, including after a failed
            ' query.
            lvSmsCallStatus.EndUpdate()

            With chartCall
                .EndInit()
            End With

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSmsSendRefresh_Click(sender As Object, e As EventArgs) Handles btnSmsSendRefresh.Click
        update_list()
    End Sub

    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_list()
    End Sub

    Private Sub btnMemberSearchDetailAll_Click(sender As Object, e As EventArgs) Handles btnMemberSearchDetailAll.Click

        ' The list is refreshed only when the detail-search dialog closes with OK; cancelling
        ' leaves it unchanged.
        If Me.frmSearchDetail.ShowDialog = DialogResult.OK Then
            Me.update_list()
        End If

    End Sub

    Private Sub btnMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnAutoCheckMember_Click(sender As Object, e As EventArgs) Handles btnAutoCheckMember.Click

        Try
            lvSmsMember.BeginUpdate()

            For Each lvItem As ListViewItem In lvSmsMember.Items
                ' Checks every member with a non-empty Mobile1 and unchecks the rest, so any
                ' earlier manual selection is replaced.
                If fnCtype(lvItem.Tag).fnCodeRow("Mobile1").ToString.Length > 0 Then
                    lvItem.Checked = True
                Else
                    lvItem.Checked = False
                End If
            Next

        Catch ex As Exception
        Finally
            lvSmsMember.EndUpdate()
        End Try
    End Sub

    Private Sub btnAutoCheckParent_Click(sender As Object, e As EventArgs) Handles btnAutoCheckParent.Click

        Try
            lvSmsMember.BeginUpdate()

            For Each lvItem As ListViewItem In lvSmsMember.Items
                ' Same as the Mobile1 rule but based on Mobile2.
                If fnCtype(lvItem.Tag).fnCodeRow("Mobile2").ToString.Length > 0 Then
                    lvItem.Checked = True
                Else
                    lvItem.Checked = False
                End If
            Next

        Catch ex As Exception
        Finally
            lvSmsMember.EndUpdate()
        End Try
    End Sub

    Private Sub btnAutoReleaseDeny_Click(sender As Object, e As EventArgs) Handles btnAutoReleaseDeny.Click

        Try
            lvSmsMember.BeginUpdate()

            For Each lvItem As ListViewItem In lvSmsMember.Items
                If lvItem.Checked Then
                    ' Only items already checked are examined: a false SmsTF unchecks them, and
                    ' nothing is ever newly checked.
                    If fnCtype(lvItem.Tag).fnCodeRow("SmsTF") Then

                    Else
                        lvItem.Checked = False
                    End If
                End If
            Next

        Catch ex As Exception
        Finally
            lvSmsMember.EndUpdate()
        End Try
    End Sub

    Private Sub btnAutoReleaseDenyMarketing_Click(sender As Object, e As EventArgs) Handles btnAutoReleaseDenyMarketing.Click
        Try
            lvSmsMember.BeginUpdate()

            For Each lvItem As ListViewItem In lvSmsMember.Items
                If lvItem.Checked Then
                    ' As with SmsTF, this only narrows the current selection, using MarketingTF.
                    If fnCtype(lvItem.Tag).fnCodeRow("MarketingTF") Then

                    Else
                        lvItem.Checked = False
                    End If
                End If
            Next

        Catch ex As Exception
        Finally
            lvSmsMember.EndUpdate()
        End Try
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        Me.lvSmsMember.fnSelectAll()
    End Sub

    Private Sub btnDeSelectAll_Click(sender As Object, e As EventArgs) Handles btnDeSelectAll.Click
        Me.lvSmsMember.fnSelectAllCancel()
    End Sub

    Private Sub btnSelectReverse_Click(sender As Object, e As EventArgs) Handles btnSelectReverse.Click
        Me.lvSmsMember.fnSelectInvert()
    End Sub

    Private Sub btnSaveMessage_Click(sender As Object, e As EventArgs) Handles btnSavedMessage.Click

        Try
            ' Using disposes the saved-message dialog once its values have been copied out.
            Using msg As New frmSavedMessageList

            If msg.ShowDialog = DialogResult.OK Then

                ' The message key is kept in the field because the MMS image below is loaded by
                ' this key.
                intMessageKey = msg.fnGetMessageKey
                Me.UcMsgBox1.fnSetContents = msg.fnGetMessage
                fnSetComboValue(Me.cboSender, msg.fnGetSender, "SenderNumber")
                Me.chkAdverTF.Checked = msg.fnGetAdverTF

                ' The image is handled only when fnSetMsgDiv is true. An empty image name removes
                ' the existing image, so the previous message's picture does not remain.
                If UcMsgBox1.fnSetMsgDiv Then
                    If msg.fnGetMmsImage.Length > 0 Then
                        UcMsgBox1.fnSetMmsImageServer(intMessageKey, msg.fnGetMmsImage)
                    Else
                        Me.UcMsgBox1.sbCallImageRemove()
                    End If
                End If
            End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click


        Try

            ' After the payment request the message box status is re-initialised, so the send
            ' button's enabled state and the price reflect the new state.
            sbSmsPayReq(0, "")

            Me.UcMsgBox1.sbInitSmsStatus()
            Me.btnSmsSend.Enabled = Me.UcMsgBox1.fnGetValidTF

            sbMessagePrice()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSenderList_Click(sender As Object, e As EventArgs) Handles btnSenderList.Click
        Try
            Dim frmSms As New frmConfigMessage("D")

            frmSms.ShowDialog()

            ' The sender configuration dialog may change registered numbers, so status, send
            ' button and sender lists are all reloaded after it closes.
            Me.UcMsgBox1.sbInitSmsStatus()
            Me.btnSmsSend.Enabled = Me.UcMsgBox1.fnGetValidTF

            ' Items are cleared before the refill, so sender numbers are not listed twice; the
            ' lists' sender filters are refilled as the tab's load fills them.
            Me.cboSender.Items.Clear()
            fnSetAutoComboSmsSender(Me.cboSender, "")
            For Each cbo As RiverCombo In {cboSendSender, cboMsgStatusSender}
                ' Selecting index 0 after each refill resets both filters to their first entry.
                cbo.Items.Clear() : fnSetAutoComboSmsSender(cbo, "발신번호") : cbo.SelectedIndex = 0
            Next
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


End Class
