' Handles the privacy, company, memo, file, payment-delay and bank tabs of the member list
' control. Refresh buttons, search buttons, date changes and keyword Enter all reload through
' update_list, while modify, popup and SMS actions go to the FUNC_MEMBER, FUNC_MEMO and FUNC_FILE
' helpers with the shared intMemberKey and intMemberDataKey fields. A background worker applies
' one set of privacy choices to every checked member, reporting progress through the shared
' intWork, intWorkMax and intWorkRate counters, then hides the progress panel and reloads. Memo
' and file deletion run on the selected row or on checked rows, depending on whether the list
' shows checkboxes. After a delete, intMemberDataKey is cleared and the list is reloaded.
Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class ucMemberList
    Inherits uc00UserControl


    ''' <summary>
    ''' Runs on the worker thread and receives the frmMemberPrivacyAll dialog as its argument. It
    ''' reads that dialog's controls for every checked member, so the same settings go to each one.
    ''' Progress is measured against intWorkMax, which must be set before the worker starts.
    ''' </summary>
    Private Sub BackgroundWorker4_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker4.DoWork

        Try

            ' CType throws if the argument is not a frmMemberPrivacyAll; the Catch below reports
            ' the error and no member is updated.
            Dim frmMemberPrivacyAll = CType(e.Argument, frmMemberPrivacyAll)

            For Each OneItem As ListViewItem In lvMemberListPrivacy.CheckedItems

                ' Each privacy field is sent as a pair: the Checked state of its ...TF checkbox
                ' and the field's value. The procedure therefore learns both whether a field was
                ' ticked and what was entered. MemberKey comes from the RcCode stored in the row's
                ' Tag, and the scalar result is not used.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN,
                    "CS_MEMBER_UPDATE_ALL_PRIVACY",
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@MemberKey", CInt(RiverControl.RcCode.fnCtype(OneItem.Tag).fnCodeRow("MemberKey"))),
                    New SqlParameter("@AgreeStatusTF", frmMemberPrivacyAll.chkAgreeStatusTF.Checked),
                    New SqlParameter("@AgreeStatus", frmMemberPrivacyAll.rsAgreeStatusTF.fnGetValue),
                    New SqlParameter("@AgreeSourceTF", frmMemberPrivacyAll.chkAgreeSourceTF.Checked),
                    New SqlParameter("@AgreeSource", frmMemberPrivacyAll.txtAgreeSource.Text),
                    New SqlParameter("@AgreeSourceDetailTF", frmMemberPrivacyAll.chkAgreeSourceDetailTF.Checked),
                    New SqlParameter("@AgreeSourceDetail", frmMemberPrivacyAll.txtAgreeSourceDetail.Text),
                    New SqlParameter("@AgreeDateTF", frmMemberPrivacyAll.chkAgreeDateTF.Checked),
                    New SqlParameter("@AgreeDate", frmMemberPrivacyAll.dtpAgreeDate.Value),
                    New SqlParameter("@PrivacyItemTF", frmMemberPrivacyAll.chkPrivacyItemTF.Checked),
                    New SqlParameter("@PrivacyItem", frmMemberPrivacyAll.txtPrivacyItem.Text),
                    New SqlParameter("@PrivacyPurposeTF", frmMemberPrivacyAll.chkPrivacyPurposeTF.Checked),
                    New SqlParameter("@PrivacyPurpose", frmMemberPrivacyAll.txtPrivacyPurpose.Text),
                    New SqlParameter("@PrivacyPeriodTF", frmMemberPrivacyAll.chkPrivacyPeriodTF.Checked),
                    New SqlParameter("@PrivacyPeriod", frmMemberPrivacyAll.txtPrivacyPeriod.Text),
                    New SqlParameter("@SmsTF", frmMemberPrivacyAll.chkSmsTF.Checked),
                    New SqlParameter("@Sms", frmMemberPrivacyAll.rsSmsTF.Checked),
                    New SqlParameter("@PushTF", frmMemberPrivacyAll.chkPushTF.Checked),
                    New SqlParameter("@Push", frmMemberPrivacyAll.rsPushTF.Checked),
                    New SqlParameter("@EmailTF", frmMemberPrivacyAll.chkEmailTF.Checked),
                    New SqlParameter("@Email", frmMemberPrivacyAll.rsEmailTF.Checked),
                    New SqlParameter("@MarketingTF", frmMemberPrivacyAll.chkMarketingTF.Checked),
                    New SqlParameter("@Marketing", frmMemberPrivacyAll.rsMarketingTF.Checked),
                    New SqlParameter("@MarketingPushTF", frmMemberPrivacyAll.chkMarketingPushTF.Checked),
                    New SqlParameter("@MarketingPush", frmMemberPrivacyAll.rsMarketingPushTF.Checked),
                    New SqlParameter("@MarketingEmailTF", frmMemberPrivacyAll.chkMarketingEmailTF.Checked),
                    New SqlParameter("@MarketingEmail", frmMemberPrivacyAll.rsMarketingEmailTF.Checked),
                    New SqlParameter("@MarketingFaxTF", frmMemberPrivacyAll.chkMarketingFaxTF.Checked),
                    New SqlParameter("@MarketingFax", frmMemberPrivacyAll.rsMarketingFaxTF.Checked)
                )

                ' Counts only members whose procedure call returned without throwing; an exception
                ' leaves the loop before this line runs.
                intWork += 1
                ' VB's "/" is floating-point division, so the percentage keeps fractions. With
                ' intWorkMax = 3, after the first member this gives 1 / 3 * 100 = 33.33…, and
                ' after the second 66.66….
                intWorkRate = intWork / intWorkMax * 100

                ' ProgressBar.Value throws when set above Maximum, so the rate is clamped here
                ' before it is reported to ProgressChanged.
                If intWorkRate > ProgressBar1.Maximum Then
                    intWorkRate = ProgressBar1.Maximum
                End If
                ' CInt rounds to the nearest integer, with halves going to the even number. 33.33
                ' becomes 33 and 66.66 becomes 67.
                BackgroundWorker4.ReportProgress(CInt(intWorkRate))

            Next

            ' Writes one work-log entry for the whole batch. It records the number of members
            ' processed and the dialog's strModifier.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 개인정보 일괄 수정(" & intWork & "명 / " & frmMemberPrivacyAll.strModifier & ")")

        Catch ex As Exception
            ' An exception stops the loop at that member. Members already updated stay updated,
            ' and the error is reported under this control's Text.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' BackgroundWorker raises ProgressChanged on the thread that called RunWorkerAsync, so the bar
    ''' and the percentage text can be set directly here.
    ''' </summary>
    Private Sub BackgroundWorker4_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker4.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        ' Shows the clamped integer percentage, not the fractional intWorkRate.
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    ''' <summary>
    ''' Fires after DoWork ends, whether it finished or caught an exception. Because DoWork catches
    ''' everything, e.Error is not checked.
    ''' </summary>
    Private Sub BackgroundWorker4_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker4.RunWorkerCompleted

        pnlProgress.Visible = False

        ' Reloads so the list reflects the privacy values just written.
        update_list()

    End Sub


    ''' <summary>
    ''' Bulk member removal needs at least two checked rows. It then asks for the user's password,
    ''' then for which related records to remove. Finally it hands BackgroundWorker3 a coded option
    ''' string.
    ''' </summary>
    Private Sub btnPrivacyMemberRemoveAll_Click(sender As Object, e As EventArgs) Handles btnPrivacyMemberRemoveAll.Click

        If lvMemberListPrivacy.CheckedItems.Count < 2 Then
            FUNC_MSGBOX.ShowMsg("일괄 삭제 대상 회원을 최소 2명이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim frmUserPwdConfirm As New frmUserPwdConfirm
        ' Any dialog result other than Cancel counts as a passed password check.
        If frmUserPwdConfirm.ShowDialog() <> DialogResult.Cancel Then

            Dim strRemove As String = ""

            Dim frmMemberRemoveAll As New frmMemberRemoveAll

            If frmMemberRemoveAll.ShowDialog = DialogResult.OK Then

                ' Builds three "1"/"0" flags joined by colons, in the order pay, reserve, counsel.
                ' With pay and counsel ticked and reserve not, the string is "1:0:1", and the
                ' worker receives "B:1:0:1".
                strRemove = IIf(frmMemberRemoveAll.chkPayRemoveTF.Checked, "1", "0") & ":" &
                            IIf(frmMemberRemoveAll.chkReserveRemoveTF.Checked, "1", "0") & ":" &
                            IIf(frmMemberRemoveAll.chkCounselRemoveTF.Checked, "1", "0")


                ' Resets the shared progress counters before the worker starts, so the percentage
                ' is computed from zero against the checked-row count.
                intWork = 0
                intWorkMax = lvMemberListPrivacy.CheckedItems.Count
                intWorkRate = 0
                txtRate.Text = "0"

                pnlProgress.Visible = True
                pnlProgress.BringToFront()
                ' RunWorkerAsync throws InvalidOperationException if BackgroundWorker3 is still
                ' busy from an earlier run.
                BackgroundWorker3.RunWorkerAsync("B:" & strRemove)

            End If


        End If

    End Sub

    Private Sub btnPrivacyExcel_Click(sender As Object, e As EventArgs) Handles btnPrivacyExcel.Click

        ' Exports the rows currently shown in the privacy list, using the code page from the
        ' settings, and then logs the export.
        RiverControl.RcExcel.fnExcelOutput(lvMemberListPrivacy, "회원개인정보", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 개인정보현황 엑셀 변환")

    End Sub

    Private Sub btnPrivacyPrint_Click(sender As Object, e As EventArgs) Handles btnPrivacyPrint.Click

        ' Passes the list, a title, an empty date text, the selected group and user filter texts,
        ' and the row count with a suffix. No date picker is passed for this tab.
        Dim clsList As New RiverControl.RcPrintV2(lvMemberListPrivacy, "회원개인정보", "", cboMemberGroupPrivacy.fnGetSelectedText, cboUserNamePrivacy.fnGetSelectedText, lvMemberListPrivacy.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE)
        clsList.sbPrintDocument()

    End Sub

    ''' <summary>
    ''' Company tab: refresh, keyword Enter and the search button all perform the same reload.
    ''' </summary>
    Private Sub btnCompanyRefresh_Click(sender As Object, e As EventArgs) Handles btnCompanyRefresh.Click

        update_list()

    End Sub

    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordCompany.KeyEnter

        update_list()

    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordCompany.Click

        update_list()

    End Sub

    Private Sub btnCompanyModify_Click(sender As Object, e As EventArgs) Handles btnCompanyModify.Click

        ' Acts on intMemberKey, the field shared by every tab's modify, popup and SMS handlers; no
        ' zero check is made before the call.
        FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub btnCompanyMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCompanyMemberPopup.Click

        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub lvMemberCompany_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListCompany.DoubleClick

        ' VARS_DOUBLE_POPUP chooses the double-click action: 1 opens the modify form and 2 opens
        ' the member popup. Any other value does nothing.
        If VARS.VARS_DOUBLE_POPUP = 1 Then

            FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)

        ElseIf VARS.VARS_DOUBLE_POPUP = 2 Then

            FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

        End If

    End Sub

    Private Sub btnCompanySms_Click(sender As Object, e As EventArgs) Handles btnCompanySms.Click

        ' The list itself is passed along with the member key, so the SMS helper can use the rows
        ' shown on this tab.
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListCompany)

    End Sub

    Private Sub btnCompanyExcel_Click(sender As Object, e As EventArgs) Handles btnCompanyExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberListCompany, "회사정보", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회사 정보 엑셀 변환")

    End Sub

    Private Sub btnCompanyPrint_Click(sender As Object, e As EventArgs) Handles btnCompanyPrint.Click

        ' Same print call as the privacy tab, except that no user filter text is passed.
        Dim clsList As New RiverControl.RcPrintV2(lvMemberListCompany, "회사정보", "", cboMemberGroupCompany.fnGetSelectedText, "", lvMemberListCompany.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE)
        clsList.sbPrintDocument()

    End Sub

    Private Sub btnMemoRefresh_Click(sender As Object, e As EventArgs) Handles btnMemoRefresh.Click

        update_list()

    End Sub

    ''' <summary>
    ''' Changing the memo date reloads at once, with no separate search step.
    ''' </summary>
    Private Sub dtpMemoDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemoDate.DateValueChanged

        update_list()

    End Sub

    Private Sub txtMemoKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtMemoKeyword.KeyEnter

        update_list()

    End Sub

    Private Sub btnMemoSearch_Click(sender As Object, e As EventArgs) Handles btnMemoSearch.Click

        update_list()

    End Sub


    Private Sub btnMemoMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMemoMemberPopup.Click

        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

    End Sub

    ''' <summary>
    ''' Button and double-click share sbMemberMemoModify so both follow the same selection rules.
    ''' </summary>
    Private Sub btnMemoModify_Click(sender As Object, e As EventArgs) Handles btnMemoModify.Click

        sbMemberMemoModify()

    End Sub
    Private Sub lvMemberListMemo_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListMemo.DoubleClick

        sbMemberMemoModify()

    End Sub

    ''' <summary>
    ''' Returns silently when no row is selected. Otherwise it reads the MemoDiv code from the first
    ''' selected row and passes it with intMemberKey and intMemberDataKey to the memo editor. The
    ''' list reloads only when the editor reports a change by returning True.
    ''' </summary>
    Private Sub sbMemberMemoModify()

        If lvMemberListMemo.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Dim strDiv As String = RiverControl.RcCode.fnCtype(lvMemberListMemo.SelectedItems(0).Tag).fnCode("MemoDiv")

        If FUNC_MEMO.fnMemberMemoModify(Me.ParentForm, strDiv, intMemberKey, intMemberDataKey) Then
            update_list()
        End If

    End Sub

    ''' <summary>
    ''' The mode depends on CheckBoxes. When they are off, the single selected memo
    ''' (intMemberDataKey) is removed. When on, set by btnMemoRemoveAll_Click, every checked memo is
    ''' removed after a password check.
    ''' </summary>
    Private Sub btnMemoRemove_Click(sender As Object, e As EventArgs) Handles btnMemoRemove.Click

        If lvMemberListMemo.CheckBoxes = False Then

            ' Single mode needs a memo key before asking for confirmation. The final No answer
            ' cancels the delete.
            If intMemberDataKey = 0 Then

                FUNC_MSGBOX.ShowMsg("삭제할 메모를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If

            If lvMemberListMemo.SelectedItems.Count = 0 Then
                Exit Sub
            End If

            ' Only rows whose MemoDiv is "MEMO" can be deleted here. Memos of any other MemoDiv
            ' are refused with a message saying they must be deleted where they were written.
            If CStr(RiverControl.RcCode.fnCtype(lvMemberListMemo.SelectedItems(0).Tag).fnCode("MemoDiv")) <> "MEMO" Then
                FUNC_MSGBOX.ShowMsg("납부, 예약 등에 작성된 메모의 경우 해당 항목에서 삭제할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' On success the deletion is logged against the member, and intMemberDataKey is
            ' cleared so later actions do not target the removed memo.
            If FUNC_MEMO.fnMemberMemoRemove(intMemberDataKey) Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 메모 삭제", intMemberKey)
                intMemberDataKey = 0
                update_list()
            End If

            Exit Sub
        Else
            ' Bulk mode requires at least one checked row and a Yes answer, then a password
            ' confirmation before anything is deleted.
            If lvMemberListMemo.CheckedItems.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("삭제할 메모 내역을 먼저 체크하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf FUNC_MSGBOX.ShowMsg("체크한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If

            Dim frmUserPwdConfirm As New frmUserPwdConfirm
            If frmUserPwdConfirm.ShowDialog() <> DialogResult.Cancel Then

                Dim intRemoved As Integer = 0

                ' Rows whose MemoDiv is not "MEMO" are skipped without a message, and failed
                ' removals are not counted. With 5 rows checked, 2 of another MemoDiv and 1
                ' failing, intRemoved ends at 2.
                For Each OneItem As ListViewItem In lvMemberListMemo.CheckedItems
                    Dim OneCode As RiverControl.RcCode = RiverControl.RcCode.fnCtype(OneItem.Tag)
                    If OneCode.fnCode("MemoDiv") = "MEMO" Then
                        ' Uses each row's own MemoKey from its Tag, not intMemberDataKey.
                        If FUNC_MEMO.fnMemberMemoRemove(OneCode.fnCode("MemoKey")) Then
                            intRemoved += 1
                        End If
                    End If
                Next

                ' The log entry and the message both report only the successful count.
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 메모 내역 일괄 삭제(" & intRemoved & "건)")
                FUNC_MSGBOX.ShowMsg(intRemoved & "건의 메모 내역이 삭제되었습니다.", MsgBoxStyle.Information)

                intMemberDataKey = 0
                update_list()
            End If

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Only switches the memo list into multi-check mode; the deletion itself happens on the next
    ''' click of the remove button.
    ''' </summary>
    Private Sub btnMemoRemoveAll_Click(sender As Object, e As EventArgs) Handles btnMemoRemoveAll.Click

        lvMemberListMemo.CheckBoxes = True
        lvMemberListMemo.MultiSelect = True
        FUNC_MSGBOX.ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", MsgBoxStyle.Information)

    End Sub

    Private Sub btnMemoSms_Click(sender As Object, e As EventArgs) Handles btnMemoSms.Click

        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListMemo)

    End Sub

    Private Sub btnMemoExcel_Click(sender As Object, e As EventArgs) Handles btnMemoExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberListMemo, "회원메모", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 메모 엑셀 변환")

    End Sub

    Private Sub btnMemoPrint_Click(sender As Object, e As EventArgs) Handles btnMemoPrint.Click

        ' Unlike the company print, this passes the memo date picker's print text as the date
        ' field.
        Dim clsList As New RiverControl.RcPrintV2(lvMemberListMemo, "회원메모", dtpMemoDate.fnGetPrintDate, cboMemberGroupMemo.fnGetSelectedText, cboUserNameMemo.fnGetSelectedText, lvMemberListMemo.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE)
        clsList.sbPrintDocument()

    End Sub

    Private Sub btnFileRefresh_Click(sender As Object, e As EventArgs) Handles btnFileRefresh.Click

        update_list()

    End Sub

    Private Sub txtFileKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtFileKeyword.KeyEnter

        update_list()

    End Sub

    Private Sub btnFileSearch_Click(sender As Object, e As EventArgs) Handles btnFileSearch.Click

        update_list()

    End Sub

    Private Sub dtpFileDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpFileDate.DateValueChanged

        update_list()

    End Sub

    Private Sub btnFileMemberPopup_Click(sender As Object, e As EventArgs) Handles btnFileMemberPopup.Click

        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

    End Sub

    ''' <summary>
    ''' Editing an existing document reuses fnMemberFileAdd with the current data key. The list
    ''' reloads only when that call returns True.
    ''' </summary>
    Private Sub btnFileModify_Click(sender As Object, e As EventArgs) Handles btnFileModify.Click

        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        ElseIf FUNC_FILE.fnMemberFileAdd(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            update_list()
        End If

    End Sub

    Private Sub btnFileDownload_Click(sender As Object, e As EventArgs) Handles btnFileDownload.Click

        sbFileDownload()

    End Sub

    Private Sub lvMemberListFile_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListFile.DoubleClick

        sbFileDownload()

    End Sub

    ''' <summary>
    ''' Shared by the download button and double-click. Both a data key and a selected row are
    ''' required. VB's Or evaluates both sides, which is harmless here because neither side has side
    ''' effects.
    ''' </summary>
    Private Sub sbFileDownload()

        If intMemberDataKey = 0 Or lvMemberListFile.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("다운로드 받을 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            ' The file name and size come from the selected row's Tag. Any conversion or download
            ' exception is caught and reported below.
            Dim strFileName As String = RiverControl.RcCode.fnCtype(lvMemberListFile.SelectedItems(0).Tag).fnCode("DocFileName").ToString
            Dim intFileSize As Integer = RiverControl.RcCode.fnCtype(lvMemberListFile.SelectedItems(0).Tag).fnCode("DocFileSize")

            FUNC_FILE.fnMemberFileDownload(intMemberDataKey, strFileName, intFileSize)

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(MyBase.Text, ex)
        End Try


    End Sub

    Private Sub btnFileRemove_Click(sender As Object, e As EventArgs) Handles btnFileRemove.Click

        ' Same single/checked split as memo removal, but no category filter is applied to files.
        If lvMemberListFile.CheckBoxes = False Then

            If intMemberDataKey = 0 Or lvMemberListFile.SelectedItems.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("삭제할 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If

            ' Single mode deletes by intMemberDataKey together with the selected row's
            ' DocFileName.
            Dim strFileName As String = RiverControl.RcCode.fnCtype(lvMemberListFile.SelectedItems(0).Tag).fnCode("DocFileName").ToString

            ' Clears the data key before logging and reloading, so the deleted document is no
            ' longer the current one.
            If FUNC_FILE.fnMemberFileRemove(intMemberDataKey, strFileName) Then
                intMemberDataKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 파일 삭제", intMemberKey)
                update_list()
            End If
        Else

            ' Bulk mode: at least one checked row, a Yes answer, then a password confirmation.
            If lvMemberListFile.CheckedItems.Count = 0 Then

                FUNC_MSGBOX.ShowMsg("삭제할 문서 내역을 먼저 체크하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub

            ElseIf FUNC_MSGBOX.ShowMsg("체크한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If

            Dim frmUserPwdConfirm As New frmUserPwdConfirm
            If frmUserPwdConfirm.ShowDialog() <> DialogResult.Cancel Then

                Dim intRemoved As Integer = 0

                For Each OneItem As ListViewItem In lvMemberListFile.CheckedItems
                    Dim OneCode As RiverControl.RcCode = RiverControl.RcCode.fnCtype(OneItem.Tag)
                    ' Each checked row supplies its own FileKey and DocFileName. Only calls that
                    ' return True are counted, so the reported total can be lower than the number
                    ' checked.
                    If FUNC_FILE.fnMemberFileRemove(OneCode.fnCode("FileKey"), OneCode.fnCode("DocFileName")) Then
                        intRemoved += 1
                    End If
                Next

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 문서 내역 일괄 삭제(" & intRemoved & "건)")
                FUNC_MSGBOX.ShowMsg(intRemoved & "건의 문서 내역이 삭제되었습니다.", MsgBoxStyle.Information)

                intMemberDataKey = 0
                update_list()
            End If


        End If

    End Sub

    Private Sub btnFileRemoveAll_Click(sender As Object, e As EventArgs) Handles btnFileRemoveAll.Click

        ' Turns on checkboxes so the next remove click takes the bulk branch.
        lvMemberListFile.CheckBoxes = True
        lvMemberListFile.MultiSelect = True
        FUNC_MSGBOX.ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", MsgBoxStyle.Information)

    End Sub

    Private Sub btnFileSms_Click(sender As Object, e As EventArgs) Handles btnFileSms.Click

        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListFile)

    End Sub

    Private Sub btnFileExcel_Click(sender As Object, e As EventArgs) Handles btnFileExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberListFile, "회원문서", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 문서 엑셀 변환")

    End Sub

    Private Sub btnFilePrint_Click(sender As Object, e As EventArgs) Handles btnFilePrint.Click

        ' Prints with the file date picker's print text and the file tab's group and user filter
        ' texts.
        Dim clsList As New RiverControl.RcPrintV2(lvMemberListFile, "회원문서", dtpFileDate.fnGetPrintDate, cboMemberGroupFile.fnGetSelectedText, cboUserNameFile.fnGetSelectedText, lvMemberListFile.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE)
        clsList.sbPrintDocument()

    End Sub

    Private Sub btnDelayRefresh_Click(sender As Object, e As EventArgs) Handles btnDelayRefresh.Click

        update_list()

    End Sub

    ''' <summary>
    ''' Changing the delay date reloads immediately, like the memo and file dates.
    ''' </summary>
    Private Sub dtpDelayDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpDelayDate.DateValueChanged

        update_list()

    End Sub

    Private Sub txtDelayKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtDelayKeyword.KeyEnter

        update_list()

    End Sub

    Private Sub btnDelaySearch_Click(sender As Object, e As EventArgs) Handles btnDelaySearch.Click

        update_list()

    End Sub

    Private Sub btnDelayMemberPopup_Click(sender As Object, e As EventArgs) Handles btnDelayMemberPopup.Click

        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub btnDelayModify_Click(sender As Object, e As EventArgs) Handles btnDelayModify.Click

        sbMemberDelayModify()

    End Sub

    Private Sub lvMemberDelay_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberDelay.DoubleClick

        sbMemberDelayModify()

    End Sub

    ''' <summary>
    ''' Shared by the modify button and double-click. It needs a selected delay record in
    ''' intMemberDataKey, and the list reloads only when the editor returns True.
    ''' </summary>
    Private Sub sbMemberDelayModify()

        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        ElseIf FUNC_MEMBER.fnMemberPaymentDelayModify(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            update_list()
        End If


    End Sub

    Private Sub btnDelayRemove_Click(sender As Object, e As EventArgs) Handles btnDelayRemove.Click

        ' Requires both a data key and a selected row. There is one Yes/No confirmation and no
        ' password step.
        If intMemberDataKey = 0 Or lvMemberDelay.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 연기 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Exit Sub

        ' On success the key is cleared and the list reloaded. No work-log entry is written on
        ' this path.
        If FUNC_MEMBER.fnMemberPaymentDelayRemove(intMemberKey, intMemberDataKey) Then
            intMemberDataKey = 0
            update_list()
        End If


    End Sub

    Private Sub btnDelaySms_Click(sender As Object, e As EventArgs) Handles btnDelaySms.Click

        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberDelay)

    End Sub

    Private Sub btnDelayExcel_Click(sender As Object, e As EventArgs) Handles btnDelayExcel.Click

        RiverControl.RcExcel.fnExcelOutput(lvMemberDelay, "회원연기", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 연기 엑셀 변환")

    End Sub

    Private Sub btnDelayPrint_Click(sender As Object, e As EventArgs) Handles btnDelayPrint.Click

        ' No group or user filter text is passed for the delay print, only the date text and row
        ' count.
        Dim clsList As New RiverControl.RcPrintV2(lvMemberDelay, "회원연기", dtpDelayDate.fnGetPrintDate, "", "", lvMemberDelay.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE)
        clsList.sbPrintDocument()

    End Sub

    ''' <summary>
    ''' Bank tab: refresh, keyword Enter and the search button all perform the same reload.
    ''' </summary>
    Private Sub btnBankRefresh_Click(sender As Object, e As EventArgs) Handles btnBankRefresh.Click

        update_list()

    End Sub

    Private Sub txtBankKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordBank.KeyEnter

        update_list()

    End Sub

    Private Sub btnBankSearch_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordBank.Click

        update_list()

    End Sub

    Private Sub btnBankMemberModify_Click(sender As Object, e As EventArgs) Handles btnBankMemberModify.Click

        FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub btnBankMemberPopup_Click(sender As Object, e As EventArgs) Handles btnBankMemberPopup.Click

        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

    End Sub

    ''' <summary>
    ''' Uses the same VARS_DOUBLE_POPUP rule as the company list: 1 opens modify, 2 opens the popup,
    ''' and other values do nothing.
    ''' </summary>
    Private Sub lvBank_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListBank.DoubleClick

        If VARS.VARS_DOUBLE_POPUP = 1 Then

            FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey)

        ElseIf VARS.VARS_DOUBLE_POPUP = 2 Then

            FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)

        End If

    End Sub


End Class
