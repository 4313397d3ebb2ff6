' Handles the member-detail screen's buttons and list events for memos, schedules, reservations,
' counsels, attendance and points; each action works on the member in intMemberKey and on the list
' row whose key is stored in intMemberDataKey. Each list's SelectedIndexChanged handler fills
' intMemberDataKey, and the button, menu and double-click handlers check that it is non-zero
' before calling the matching FUNC_* helper. After a helper reports success, most handlers write a
' work-log entry, zero intDisplayDataKey and call update_info_detail to reload the lists. The
' point handlers use intDisplayKey and update_info as well. intMemberDataKey is one field shared
' by every list, so it holds the key of whichever list was selected last.
Imports System.Drawing
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverSchedule

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

#Region "정보 메모"
    ''' <summary>
    ''' 메모를 목록에서 삭제합니다.
    ''' </summary>
    Private Sub btnMemberInfoMemoRemove_Click(sender As Object, e As EventArgs) Handles btnMemberInfoMemoRemove.Click
        ' A zero key means no memo is selected, so the user is warned and nothing is deleted.
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 메모를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Answering No stops here; the selection is checked again after the prompt, and an empty
        ' selection leaves silently.
        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return
        If lvMemberInfoMemo.SelectedItems.Count = 0 Then Return

        ' The row's Tag holds a code row whose MemoDiv marks where the memo came from; only plain
        ' "MEMO" entries may be deleted here, while memos attached to payments or reservations
        ' must be removed from their own screens.
        If CStr(RcCode.fnCtype(lvMemberInfoMemo.SelectedItems(0).Tag).fnCode("MemoDiv")) <> "MEMO" Then
            FUNC_MSGBOX.ShowMsg("납부, 예약 등에 작성된 메모의 경우 해당 항목에서 삭제할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return
        End If


        ' On success the delete is logged against the member, and the selected key is cleared
        ' before the refresh so no later action reuses the deleted memo's key.
        If FUNC_MEMO.fnMemberMemoRemove(intMemberDataKey) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 메모 삭제", intMemberKey, 0, 0, 0, False)
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    ''' <summary>
    ''' 메모 목록을 엑셀로 출력합니다.
    ''' </summary>
    Private Sub btnMemberInfoMemoExcel_Click(sender As Object, e As EventArgs) Handles btnMemberInfoMemoExcel.Click
        ' Exports the list as shown, with the file name built from the member name plus a suffix,
        ' for example "Kim_메모", and the code page taken from the application settings.
        RcExcel.fnExcelOutput(lvMemberInfoMemo, txtMemberName.Text & "_메모", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    ''' <summary>
    ''' 메모 목록을 출력합니다.
    ''' </summary>
    Private Sub btnMemberInfoMemoPrint_Click(sender As Object, e As EventArgs) Handles btnMemberInfoMemoPrint.Click
        Dim strSearch As String

        ' No filter applies to the memo list, so the search text passed to the printout stays
        ' empty after trimming.
        strSearch = String.Empty
        strSearch = strSearch.Trim.TrimEnd("/")

        ' The printout gets the list, a title, the member name, the empty search text, the row
        ' count followed by "건", and the logged-in company title.
        Call (New RcPrintV2(lvMemberInfoMemo, "메모", txtMemberName.Text, strSearch, String.Empty, lvMemberInfoMemo.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)).sbPrintDocument()
    End Sub

#End Region

#Region "회원일정"
    ''' <summary>
    ''' 조건 변경 사항을 적용합니다.
    ''' </summary>
    Private Sub chkMemberPlanDate_CheckedChanged() Handles chkMemberPlanDate.CheckedChanged
        ' Changing the schedule date filter clears the display key and reloads, so the schedule
        ' list reflects the new condition.
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    ''' <summary>
    ''' 조건 변경 사항을 적용합니다.
    ''' </summary>
    Private Sub dtpMemberPlanDate_DateValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpMemberPlanDate.DateValueChanged
        intDisplayDataKey = 0
        update_info_detail()
    End Sub

    ''' <summary>
    ''' 선택된 일정 개체의 키값을 지정합니다.
    ''' </summary>
    Private Sub lvMemberInfoPlan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoPlan.SelectedIndexChanged
        ' Reads the PlanKey value of the selected row into the shared selection key used by the
        ' modify and remove handlers.
        intMemberDataKey = lvMemberInfoPlan.fnSelectKey("PlanKey")
    End Sub

    ''' <summary>
    ''' 회원 일정을 추가합니다.
    ''' </summary>
    Private Sub btnMemberPlanAdd_Click(sender As Object, e As EventArgs) Handles btnMemberPlanAdd.Click
        ' A plan can only be added for a loaded member; with intMemberKey at 0 the dialog never
        ' opens.
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim frmSubMember As New frmPlanAddMember

            With frmSubMember
                ' The dialog receives the member key before it is shown, so the new plan belongs
                ' to this member.
                .intMemberKey = intMemberKey
            End With

            ' The list is reloaded and sbCheckNewPlan is called only when the dialog closes with
            ' OK; a cancelled dialog changes nothing here.
            If frmSubMember.ShowDialog = Windows.Forms.DialogResult.OK Then
                intDisplayDataKey = 0
                update_info_detail()

                FUNC_PLAN.sbCheckNewPlan()
            End If

        Catch ex As Exception
            ' Any exception while building or showing the dialog is reported with the control's
            ' Text as the source, and nothing is thrown further.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 회원 일정을 수정합니다.
    ''' </summary>
    Private Sub btnMemberPlanModify_Click(sender As Object, e As EventArgs) Handles btnMemberPlanModify.Click
        sbPlanModify()
    End Sub

    ''' <summary>
    ''' 회원 일정을 수정합니다.
    ''' </summary>
    Private Sub lvMemberInfoPlan_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoPlan.DoubleClick
        sbPlanModify()
    End Sub

    ''' <summary>
    ''' Shared by the Modify button and a double-click on the plan list, so both paths apply the
    ''' same selection check and the same refresh.
    ''' </summary>
    Private Sub sbPlanModify()
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The selected plan key is passed to frmPlanAdd's constructor, so the same form used
            ' for plans opens on the existing entry.
            Dim frmSub As New frmPlanAdd(intMemberDataKey, "")

            If frmSub.ShowDialog = Windows.Forms.DialogResult.OK Then
                intDisplayDataKey = 0
                update_info_detail()

                FUNC_PLAN.sbCheckNewPlan()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 회원 일정을 삭제합니다.
    ''' </summary>
    Private Sub btnMemberPlanRemove_Click(sender As Object, e As EventArgs) Handles btnMemberPlanRemove.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 일정을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 일정을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

        Try
            ' The stored procedure gets the logged-in user key, the plan key and the member key;
            ' its scalar result is not checked, so reaching the next line means only that no
            ' exception was raised.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_DELETE",
                                       New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@PlanKey", intMemberDataKey),
                                       New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            ' Unlike the memo removal, intMemberDataKey is left as it was here; only the display
            ' key is cleared before the reload.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 일정 삭제", intMemberKey, 0, 0, 0, False)
            intDisplayDataKey = 0
            update_info_detail()

            ' sbCheckNewPlan runs after every successful plan add, change or delete on this
            ' screen.
            FUNC_PLAN.sbCheckNewPlan()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 회원 일정 목록을 엑셀로 출력합니다.
    ''' </summary>
    Private Sub btnMemberPlanExcel_Click(sender As Object, e As EventArgs) Handles btnMemberPlanExcel.Click
        RcExcel.fnExcelOutput(lvMemberInfoPlan, txtMemberName.Text & "_회원일정", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    ''' <summary>
    ''' 회원 일정 목록을 출력합니다.
    ''' </summary>
    Private Sub btnMemberPlanPrint_Click(sender As Object, e As EventArgs) Handles btnMemberPlanPrint.Click
        Dim strSearch As String

        strSearch = String.Empty
        strSearch = strSearch.Trim.TrimEnd("/")

        Call (New RcPrintV2(lvMemberInfoPlan, "회원일정", txtMemberName.Text, strSearch, String.Empty, lvMemberInfoPlan.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)).sbPrintDocument()
    End Sub

#End Region

#Region "회원 예약"
    Private Sub lvReserve_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoReserve.SelectedIndexChanged
        ' ListView raises this event when the old row is deselected as well, so an empty selection
        ' clears both the reservation key and its group key instead of keeping stale values.
        If lvMemberInfoReserve.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
            intMemberDataSubKey = 0
            Return
        End If

        Try
            ' The group key is read from the same Tag so that deletion can pass both keys; a
            ' failed lookup is reported and leaves the keys as they were.
            intMemberDataKey = RcCode.fnCtype(lvMemberInfoReserve.SelectedItems(0).Tag).fnCodeRow("ReserveKey")
            intMemberDataSubKey = RcCode.fnCtype(lvMemberInfoReserve.SelectedItems(0).Tag).fnCodeRow("ReserveGroupKey")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnMemberReserveStatus_Click(sender As Object, e As EventArgs) Handles btnMemberReserveStatus.Click
        ' Opens the status view for the whole member, so no reservation needs to be selected.
        FUNC_RESERVE.fnMemberReserveStatus(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberReserveAdd_Click(sender As Object, e As EventArgs) Handles btnMemberReserveAdd.Click
        ' Calls the same helper as sbReserveModify, but with 0 in place of a reservation key; the
        ' list reloads only when the helper returns True.
        If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, intMemberKey, 0) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub
    Private Sub btnReserveMore_Click(sender As Object, e As EventArgs) Handles btnReserveMore.Click
        ' Opens the reservation context menu at point (0, 24) in the button's client coordinates,
        ' just below the top edge of the button.
        Call cmsReserve.Show(btnReserveMore, New Point(0, 24))
    End Sub

    Private Sub mnuMemberReservePayAdd_Click(sender As Object, e As EventArgs) Handles mnuMemberReservePayAdd.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("판매 등록할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The selected reservation key is passed to the payment helper along with the member key;
        ' a True result triggers the reload.
        If FUNC_MEMBER.fnMemberPaymentAdd(Me.ParentForm, intMemberKey, intMemberDataKey, 0, -1) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order, first the selection and then the edit permission, so a user
    ''' without permission who selected nothing sees the selection warning first.
    ''' </summary>
    Private Sub mnuMemberReserveConfirm_Click(sender As Object, e As EventArgs) Handles mnuMemberReserveFix.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("확정할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If VARS_PERMIT_INFO_ADD_TF = False Then
            FUNC_MSGBOX.ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The log entry puts the reservation key in the fifth argument, as the cancel, no-show and
        ' delete handlers also do.
        If FUNC_RESERVE.fnMemberReserveFix(intMemberDataKey) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 예약 확정", intMemberKey, 0, intMemberDataKey, 0, False)
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub
    Private Sub mnuMemberReserveCancel_Click(sender As Object, e As EventArgs) Handles mnuMemberReserveCancel.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("취소할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If VARS_PERMIT_INFO_ADD_TF = False Then
            FUNC_MSGBOX.ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The user is asked for a reason; an empty string stops the cancellation before any data
        ' changes.
        Dim strCancelReason As String = FUNC_RESERVE.sbCallCancelReason()
        If strCancelReason.Length <= 0 Then Return

        If FUNC_RESERVE.fnMemberReserveCancel(intMemberDataKey, strCancelReason) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 예약 취소", intMemberKey, 0, intMemberDataKey, 0, False)
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub
    Private Sub mnuMemberReserveNoShow_Click(sender As Object, e As EventArgs) Handles mnuMemberReserveNoShow.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("부도 처리할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If VARS_PERMIT_INFO_ADD_TF = False Then
            FUNC_MSGBOX.ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' A no-show uses the same reason prompt as a cancellation, and an empty reason likewise
        ' stops it.
        Dim strCancelReason As String = FUNC_RESERVE.sbCallCancelReason()
        If strCancelReason.Length <= 0 Then Return

        If FUNC_RESERVE.fnMemberReserveNoShow(intMemberDataKey, strCancelReason) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 예약 부도", intMemberKey, 0, intMemberDataKey, 0, False)
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub
    Private Sub mnuMemberReserveModify_Click(sender As Object, e As EventArgs) Handles mnuMemberReserveModify.Click
        sbReserveModify()
    End Sub
    Private Sub lvReserve_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoReserve.DoubleClick
        sbReserveModify()
    End Sub
    ''' <summary>
    ''' Shared by the context-menu item and a double-click on the reservation list.
    ''' </summary>
    Private Sub sbReserveModify()
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    ''' <summary>
    ''' Deletion asks for confirmation but, unlike confirm, cancel and no-show, checks no edit
    ''' permission here.
    ''' </summary>
    Private Sub mnuMemberReserveDelete_Click(sender As Object, e As EventArgs) Handles mnuMemberReserveDelete.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 예약 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

        ' Both the reservation key and its group key go to the remove helper, and the selected key
        ' is cleared after success so it cannot point at a deleted row.
        If FUNC_RESERVE.fnMemberReserveRemove(intMemberDataKey, intMemberDataSubKey) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 예약 내역 삭제", intMemberKey, 0, intMemberDataKey, 0, False)
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub
    Private Sub btnMemberReserveExcel_Click(sender As Object, e As EventArgs) Handles btnMemberReserveExcel.Click
        RcExcel.fnExcelOutput(lvMemberInfoReserve, txtMemberName.Text & "_예약", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberReservePrint_Click(sender As Object, e As EventArgs) Handles btnMemberReservePrint.Click
        Dim strSearch As String

        strSearch = String.Empty
        strSearch = strSearch.Trim.TrimEnd("/")

        Call (New RcPrintV2(lvMemberInfoReserve, "예약", txtMemberName.Text, strSearch, String.Empty, lvMemberInfoReserve.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)).sbPrintDocument()
    End Sub

#End Region

#Region "회원 상담"
    Private Sub lvMemberCounsel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoCounsel.SelectedIndexChanged
        ' An empty selection zeroes the key, so the later zero checks treat the counsel list as
        ' unselected.
        If lvMemberInfoCounsel.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
            Return
        End If

        Try
            intMemberDataKey = RcCode.fnCtype(lvMemberInfoCounsel.SelectedItems(0).Tag).fnCodeRow("CounselKey")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub lvMemberCounsel_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoCounsel.DoubleClick
        ' The VARS_DOUBLE_COUNSEL setting picks the double-click action: 0 edits, 1 replies, 2
        ' opens the detail window; any other value does nothing.
        Select Case VARS_DOUBLE_COUNSEL
            Case = 0        '수정
                sbMemberCounselModify()

            Case = 1        '답글
                sbMemberCounselReply()

            Case = 2        '상세보기
                sbMemberCounselDetail()
        End Select
    End Sub

    ''' <summary>
    ''' 상담 상세 정보 창을 표시합니다.
    ''' </summary>
    Private Sub btnMemberCounselDetail_Click(sender As Object, e As EventArgs) Handles btnMemberCounselDetail.Click
        sbMemberCounselDetail()
    End Sub

    Private Sub sbMemberCounselDetail()
        ' The detail window receives the member key, not the selected counsel key, so it opens
        ' without a selected row.
        If FUNC_COUNSEL.fnMemberCounselDetail(Me.ParentForm, intMemberKey) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnCounselMore_Click(sender As Object, e As EventArgs) Handles btnCounselMore.Click
        Call cmsCounsel.Show(btnCounselMore, New Point(0, 24))
    End Sub
    Private Sub mnuMemberCounselAttachFile_Click(sender As Object, e As EventArgs) Handles mnuMemberCounselAttachFile.Click
        ' Both conditions are tested because the Tag is read from the selected row below; the key
        ' alone could be non-zero while no row is selected.
        If intMemberDataKey = 0 Or lvMemberInfoCounsel.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The AttachImage code holds the stored attachment's file name; an empty value means
            ' no file, and it is also offered as the default name in the save dialog.
            Dim strCounselFile As String = RcCode.fnCtype(lvMemberInfoCounsel.SelectedItems(0).Tag).fnCode("AttachImage").ToString

            If strCounselFile.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("첨부 파일이 없는 상담 내역입니다.", MsgBoxStyle.Exclamation)
                Return
            End If

            ' The path is grouped by the logged-in user key modulo 10 and then by the full key;
            ' with user key 1234 and counsel key 56 it ends in "counsel/4/1234/c_56.jpg" under the
            ' base URL and the FTP work folder.
            Dim objImage As Image = RcUserLib.fnGetUrlImage(fnFilesUrl("http://files.example") & VARS_FTP.FtpWorkDir & "counsel/" & VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS_LOGIN_USER_KEY & "/c_" & intMemberDataKey & ".jpg")

            ' A Nothing image means the download gave no image, which is treated the same as
            ' having no attachment.
            If objImage Is Nothing Then
                FUNC_MSGBOX.ShowMsg("첨부 파일이 없는 상담 내역입니다.", MsgBoxStyle.Exclamation)
                Return
            Else
                Dim sfd As New SaveFileDialog
                Dim strFilePath As String

                sfd.FileName = strCounselFile

                ' Nothing is written unless the user confirms a path; after saving, the file is
                ' opened with Process.Start and the save is logged with the counsel key as the
                ' sixth argument.
                If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    objImage.Save(sfd.FileName)
                    strFilePath = sfd.FileName

                    Process.Start(strFilePath)

                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 상담 첨부 파일 저장", intMemberKey, 0, 0, intMemberDataKey, False)
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuMemberCounselAdd_Click(sender As Object, e As EventArgs) Handles mnuMemberCounselAdd.Click
        ' Passes 0 as the counsel key, while sbMemberCounselModify passes the selected key to the
        ' same helper.
        If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, intMemberKey, 0) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub mnuMemberCounselReply_Click(sender As Object, e As EventArgs) Handles mnuMemberCounselReply.Click
        sbMemberCounselReply()
    End Sub

    Private Sub sbMemberCounselReply()
        ' The currently selected counsel key is passed through, and a True result reloads the
        ' lists.
        If FUNC_COUNSEL.fnMemberCounselReply(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub mnuMemberCounselModify_Click(sender As Object, e As EventArgs) Handles mnuMemberCounselModify.Click
        sbMemberCounselModify()
    End Sub

    Private Sub sbMemberCounselModify()
        ' Editing needs a selected counsel and the edit permission, checked in that order.
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If VARS_PERMIT_INFO_ADD_TF = False Then
            FUNC_MSGBOX.ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub mnuMemberCounselRemove_Click(sender As Object, e As EventArgs) Handles mnuMemberCounselRemove.Click
        If intMemberDataKey = 0 Or lvMemberInfoCounsel.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상담을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

        ' The attachment name is read before removal and passed along, so the helper receives the
        ' attachment's file name together with the counsel key.
        Dim strCounselFile As String = RcCode.fnCtype(lvMemberInfoCounsel.SelectedItems(0).Tag).fnCode("AttachImage").ToString

        If FUNC_COUNSEL.fnMemberCounselRemove(intMemberDataKey, strCounselFile) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 상담 내역 삭제", intMemberKey, 0, 0, intMemberDataKey, False)
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberCounselExcel_Click(sender As Object, e As EventArgs) Handles btnMemberCounselExcel.Click
        RcExcel.fnExcelOutput(lvMemberInfoCounsel, txtMemberName.Text & "_상담", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberCounselPrint_Click(sender As Object, e As EventArgs) Handles btnMemberCounselPrint.Click
        Dim strSearch As String

        strSearch = String.Empty
        strSearch = strSearch.Trim.TrimEnd("/")

        Call (New RcPrintV2(lvMemberInfoCounsel, "상담", txtMemberName.Text, strSearch, String.Empty, lvMemberInfoCounsel.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)).sbPrintDocument()
    End Sub

#End Region

#Region "출입 내역"
    Private Sub lvMemberAttend_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoAttend.SelectedIndexChanged
        ' Reads both the attendance key and its TableYear from the selected row; the removal
        ' helper needs both.
        intMemberDataKey = lvMemberInfoAttend.fnSelectKey("AttendKey")
        intTableYear = lvMemberInfoAttend.fnSelectKey("TableYear")
    End Sub

    Private Sub rsAttendView_CheckedChanged() Handles rsAttendView.CheckedChanged
        ' The checked state picks the view: checked shows the summary and the list and hides the
        ' calendar; unchecked shows only the calendar.
        calMemberAttend.Visible = Not rsAttendView.Checked
        stMemberInfoAttend.Visible = rsAttendView.Checked
        lvMemberInfoAttend.Visible = rsAttendView.Checked

        ' Modify and Remove are enabled only when the list view is showing and the matching
        ' permission flag is set, because both act on a list selection.
        btnMemberAttendModify.Enabled = VARS_PERMIT_INFO_ADD_TF And rsAttendView.Checked
        btnMemberAttendRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF And rsAttendView.Checked

        ' The attendance view is refreshed for whichever view was just chosen.
        UpdateList_Member_Attend_View()
    End Sub

    Private Sub btnMemberAttendAdd_Click(sender As Object, e As EventArgs) Handles btnMemberAttendAdd.Click
        If FUNC_ATTEND.fnMemberAttendAdd(Me.ParentForm, intMemberKey, 0) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberAttendModify_Click(sender As Object, e As EventArgs) Handles btnMemberAttendModify.Click
        sbMemberAttendModify()
    End Sub

    Private Sub lvMemberAttend_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoAttend.DoubleClick
        sbMemberAttendModify()
    End Sub

    Private Sub sbMemberAttendModify()
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_ATTEND.fnMemberAttendModify(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberAttendRemove_Click(sender As Object, e As EventArgs) Handles btnMemberAttendRemove.Click
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 출입 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

        ' The year stored with the selection goes to the removal helper along with the attendance
        ' key; after success both the key and the display key are cleared before the reload.
        If FUNC_ATTEND.fnMemberAttendRemove(intMemberDataKey, intTableYear) Then
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 출입 삭제", intMemberKey, 0, 0, 0, False)
            intMemberDataKey = 0
            intDisplayDataKey = 0
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberAttendExcel_Click(sender As Object, e As EventArgs) Handles btnMemberAttendExcel.Click
        RcExcel.fnExcelOutput(lvMemberInfoAttend, txtMemberName.Text & "_출입", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberAttendPrint_Click(sender As Object, e As EventArgs) Handles btnMemberAttendPrint.Click
        ' Unlike the other lists, the attendance printout uses the attendance date picker's print
        ' text as its search line.
        Call (New RcPrintV2(lvMemberInfoAttend, "출입", txtMemberName.Text, dtpAttendDate.fnGetPrintDate, String.Empty, lvMemberInfoAttend.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)).sbPrintDocument()
    End Sub

#End Region

#Region "회원 포인트"
    Private Sub lvMemberPoint_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoPoint.SelectedIndexChanged
        ' An empty selection zeroes the key so the modify handler refuses to run.
        If lvMemberInfoPoint.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
            Return
        End If

        Try
            intMemberDataKey = RcCode.fnCtype(lvMemberInfoPoint.SelectedItems(0).Tag).fnCodeRow("PointKey")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnMemberPointAdd2_Click(sender As Object, e As EventArgs) Handles btnMemberPointAdd2.Click
        ' A new point entry refreshes through update_info only, leaving both display keys and the
        ' detail lists as they are.
        If FUNC_POINT.fnMemberPointAdd(Me.ParentForm, intMemberKey, 0) Then
            update_info()
        End If
    End Sub

    Private Sub btnMemberPointModify_Click(sender As Object, e As EventArgs) Handles btnMemberPointModify.Click
        sbMemberPointModify()
    End Sub

    Private Sub lvMemberPoint_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoPoint.DoubleClick
        sbMemberPointModify()
    End Sub

    Private Sub sbMemberPointModify()
        If intMemberDataKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 포인트 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' After an edit both display keys are zeroed and update_info runs before
        ' update_info_detail, so the summary and the detail lists are both reloaded.
        If FUNC_POINT.fnMemberPointAdd(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            intDisplayKey = 0
            intDisplayDataKey = 0
            update_info()
            update_info_detail()
        End If
    End Sub

    Private Sub btnMemberPointInit_Click(sender As Object, e As EventArgs) Handles btnMemberPointInit.Click
        ' Resetting works on the whole member, so it needs a loaded member rather than a selected
        ' point row.
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_MSGBOX.ShowMsg("정말로 회원의 포인트를 초기화하시겠습니까? (마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return

        If FUNC_POINT.fnMemberPointInit(intMemberKey) Then
            FUNC_MSGBOX.ShowMsg("포인트가 초기화되었습니다.", MsgBoxStyle.Information)
            ' Only intDisplayKey is cleared and only update_info is called after a reset; the
            ' detail lists are not reloaded here.
            intDisplayKey = 0

            update_info()
        End If
    End Sub

#End Region

End Class
