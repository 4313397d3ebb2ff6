' Event handlers for the staff screen's detail tabs and its layout controls: holiday requests, pay
' records, salary contracts, staff documents and the work log, plus two splitters and two expand
' arrows. Two shared fields drive the tabs. intLoginKey is the staff row chosen in lvStaff.
' intMemberDataKey is whatever key the last detail selection wrote. Status changes and deletes ask
' for confirmation, then call a stored procedure or a FUNC_FILE helper and add a work-log entry;
' edits and additions open a modal dialog instead. After a successful change, update_info_detail
' reloads the lists. Excel and print buttons pass the current ListView to RcExcel or RcPrintV2.
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class ucStaffList
    Inherits RenriLia.uc00UserControl

    '----------------------------------------------------------------------------------------------------
    '-- 회원리스트 동적관리
    '----------------------------------------------------------------------------------------------------

    Public Delegate Sub MemberPhoneCallEventHandler(intMemberKey As Integer, strPhoneNumber As String)

    '----------------------------------------------------------------------------------------------------
    '-- 직원 휴가 정보 관리
    '----------------------------------------------------------------------------------------------------
    Private Sub btnStaffHolidayAccept_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayAccept.Click
        '-- 검사
        If intLoginKey = 0 Then
            ' intLoginKey is checked first because choosing a staff row also resets
            ' intMemberDataKey to zero, so a missing staff selection would otherwise be reported
            ' as a missing holiday row.
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("승인할 휴가 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf lvStaffHoliday.fnSelectKey("HolidayStatus").ToString <> "신청" Then
            ' Reached when the selected row's HolidayStatus column holds anything other than 신청
            ' (requested), such as 승인 or 반려, so a request can be decided only while it is still
            ' pending.
            ShowMsg("신청 상태에서만 승인을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        '-- 마지막 승인 확인
        If ShowMsg("선택한 휴가 신청을 승인 하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            ' Answering No ends the handler before anything is written; only Yes reaches the
            ' procedure call.
            Exit Sub
        End If

        '-- 쿼리 실행
        Try
            ' @UserKey carries the session value VARS_LOGIN_USER_KEY, not the selected staff key,
            ' and @HolidayStatus is set to 승인 (approved). A scalar above 0 counts as success; 0 or
            ' less shows the generic error, and a result that CInt cannot convert throws into the
            ' Catch below.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_UPDATE_STATUS", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@HolidayKey", intMemberDataKey), New SqlParameter("@HolidayStatus", "승인")})) > 0 Then
                '-- 작업 로그 입력
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "직원 휴가 승인", 0, 0, 0, 0)
                ' intMemberDataKey is kept because the row still exists; the reload makes the new
                ' status visible, so a second Accept or Deny fails the 신청 check.
                update_info_detail()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            ' Exceptions from the call, the log entry or the reload are handed to fnErrorReport
            ' with this control's Text as context and do not propagate further.
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same guards, confirmation and procedure as the accept handler; only the status sent (반려,
    ''' rejected) and the log text differ.
    ''' </summary>
    Private Sub btnStaffHolidayDeny_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayDeny.Click
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("반려할 휴가 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf lvStaffHoliday.fnSelectKey("HolidayStatus").ToString <> "신청" Then
            ShowMsg("신청 상태에서만 반려를 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        '-- 마지막 반려 확인
        If ShowMsg("선택한 휴가 신청을 반려 하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        '-- 쿼리 실행
        Try
            ' Identical to the accept call except that @HolidayStatus is 반려; a positive scalar
            ' again means success.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_UPDATE_STATUS", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@HolidayKey", intMemberDataKey), New SqlParameter("@HolidayStatus", "반려")})) > 0 Then
                '-- 작업 로그 입력
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "직원 휴가 반려", 0, 0, 0, 0)
                update_info_detail()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The button and a double-click on the list both go through sbStaffHolidayModify, so the
    ''' checks and the refresh exist in one place.
    ''' </summary>
    Private Sub btnStaffHolidayModify_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayModify.Click
        sbStaffHolidayModify()
    End Sub

    Private Sub lvStaffHoliday_DoubleClick(sender As Object, e As EventArgs) Handles lvStaffHoliday.DoubleClick
        sbStaffHolidayModify()
    End Sub

    ''' <summary>
    ''' Opens frmStaffHolidayAdd with both the staff key and the holiday key. Only the dialog's
    ''' result is used here; no values are read back from the form.
    ''' </summary>
    Private Sub sbStaffHolidayModify()
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("수정할 휴가 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try
            '-- 폼로드
            Dim f As New frmStaffHolidayAdd(intLoginKey, intMemberDataKey)

            ' A reload happens only on OK; Cancel or closing the dialog leaves the lists as they
            ' were.
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_info_detail()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' This guard does not check HolidayStatus, so a holiday in any status can be deleted once the
    ''' user confirms.
    ''' </summary>
    Private Sub btnStaffHolidayRemove_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayRemove.Click
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("삭제할 휴가를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        '-- 마지막 삭제 확인
        If ShowMsg("선택한 휴가를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        '-- 쿼리 실행
        Try
            ' Unlike the status update, this call also sends the selected staff key as @LoginKey
            ' along with the holiday key; a positive scalar is treated as success.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_HOLIDAY_DELETE", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", intLoginKey), New SqlParameter("@HolidayKey", intMemberDataKey)})) > 0 Then
                ' Cleared before the reload because the deleted row is gone. If it were kept,
                ' Modify or Remove could target a key that no longer exists.
                intMemberDataKey = 0

                '-- 작업 로그 입력
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "직원 휴가 삭제", 0, 0, 0, 0)
                update_info_detail()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnStaffHolidayExcel_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayExcel.Click
        ' The export name is the staff name, an underscore, then the tab label. For example, ABC
        ' in txtLoginName gives ABC_휴가. The code page comes from user settings.
        RcExcel.fnExcelOutput(lvStaffHoliday, txtLoginName.Text & "_" & "휴가", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnStaffHolidayPrint_Click(sender As Object, e As EventArgs) Handles btnStaffHolidayPrint.Click
        ' Call New constructs the printer and runs sbPrintDocument in one statement. The fifth
        ' argument is the row count followed by 건, so 12 rows print as 12건.
        Call New RcPrintV2(lvStaffHoliday, "휴가", txtLoginName.Text, "", "", lvStaffHoliday.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE).sbPrintDocument
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 직원 급여 지급 정보 관리
    '----------------------------------------------------------------------------------------------------
    Private Sub lvStaffPay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaffPay.SelectedIndexChanged
        '-- 정보 반영
        intMemberDataKey = lvStaffPay.fnSelectKey("PayKey")
    End Sub

    ''' <summary>
    ''' A date change reloads everything through update_info_detail; intMemberDataKey is not
    ''' cleared, so a previously selected key stays set.
    ''' </summary>
    Private Sub dtpStaffPay_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStaffPay.DateValueChanged
        '-- 다시 로드
        update_info_detail()
    End Sub

    ''' <summary>
    ''' Button and double-click share sbStaffPayModify.
    ''' </summary>
    Private Sub btnStaffPayModify_Click(sender As Object, e As EventArgs) Handles btnStaffPayModify.Click
        sbStaffPayModify()
    End Sub

    Private Sub lvStaffPay_DoubleClick(sender As Object, e As EventArgs) Handles lvStaffPay.DoubleClick
        sbStaffPayModify()
    End Sub

    ''' <summary>
    ''' intMemberDataKey is shared by every detail list, so this uses whatever key the most recent
    ''' selection change wrote. Selecting in lvStaffPay stores its PayKey.
    ''' </summary>
    Private Sub sbStaffPayModify()
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("수정할 근태 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try
            '-- 폼로드
            Dim f As New frmStaffPayAdd(intLoginKey, intMemberDataKey)

            ' Only OK triggers update_info_detail.
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_info_detail()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same delete pattern as holidays: guard, confirm, procedure, clear key, log, reload.
    ''' </summary>
    Private Sub btnStaffPayRemove_Click(sender As Object, e As EventArgs) Handles btnStaffPayRemove.Click
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("삭제할 급여 지급을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        '-- 마지막 삭제 확인
        If ShowMsg("선택한 급여 지급을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        '-- 쿼리 실행
        Try
            ' Sends the operator key, the selected staff key and the PayKey; a positive scalar is
            ' success.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_DELETE", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", intLoginKey), New SqlParameter("@PayKey", intMemberDataKey)})) > 0 Then
                ' Reset because the pay row no longer exists.
                intMemberDataKey = 0

                '-- 작업 로그 입력
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "직원 급여 지급 삭제", 0, 0, 0, 0)
                update_info_detail()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnStaffPayExcel_Click(sender As Object, e As EventArgs) Handles btnStaffPayExcel.Click
        ' Produces a file named like ABC_급여지급 from the staff name and the pay tab label.
        RcExcel.fnExcelOutput(lvStaffPay, txtLoginName.Text & "_" & "급여지급", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnStaffPayPrint_Click(sender As Object, e As EventArgs) Handles btnStaffPayPrint.Click
        ' Prints lvStaffPay under the title 급여지급, with the item count and the company title.
        Call New RcPrintV2(lvStaffPay, "급여지급", txtLoginName.Text, "", "", lvStaffPay.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE).sbPrintDocument
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 직원 급여 계약 정보 관리
    '----------------------------------------------------------------------------------------------------
    Private Sub lvStaffSalary_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaffSalary.SelectedIndexChanged
        '-- 정보 반영
        intMemberDataKey = lvStaffSalary.fnSelectKey("SalaryKey")
    End Sub

    ''' <summary>
    ''' Button and double-click share sbStaffSalaryModify.
    ''' </summary>
    Private Sub btnStaffSalaryModify_Click(sender As Object, e As EventArgs) Handles btnStaffSalaryModify.Click
        sbStaffSalaryModify()
    End Sub

    Private Sub lvStaffSalary_DoubleClick(sender As Object, e As EventArgs) Handles lvStaffSalary.DoubleClick
        sbStaffSalaryModify()
    End Sub

    ''' <summary>
    ''' Works like the pay edit, but frmStaffSalaryAdd receives the SalaryKey written by
    ''' lvStaffSalary's selection handler.
    ''' </summary>
    Private Sub sbStaffSalaryModify()
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("수정할 근대 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try
            '-- 폼로드
            Dim f As New frmStaffSalaryAdd(intLoginKey, intMemberDataKey)

            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_info_detail()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same delete pattern as pay and holidays, applied to salary contracts.
    ''' </summary>
    Private Sub btnStaffSalaryRemove_Click(sender As Object, e As EventArgs) Handles btnStaffSalaryRemove.Click
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("삭제할 급여 계약을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        '-- 마지막 삭제 확인
        If ShowMsg("선택한 급여 계약을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        '-- 쿼리 실행
        Try
            ' Passes the SalaryKey as @SalaryKey alongside the operator and staff keys.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_SALARY_DELETE", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", intLoginKey), New SqlParameter("@SalaryKey", intMemberDataKey)})) > 0 Then
                ' Reset so that no later action reuses the deleted contract's key.
                intMemberDataKey = 0

                '-- 작업 로그 입력
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "직원 급여 계약 삭제", 0, 0, 0, 0)
                update_info_detail()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnStaffSalaryExcel_Click(sender As Object, e As EventArgs) Handles btnStaffSalaryExcel.Click
        ' Export name follows the same staff-name_label pattern, here with 급여계약.
        RcExcel.fnExcelOutput(lvStaffSalary, txtLoginName.Text & "_" & "급여계약", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnStaffSalaryPrint_Click(sender As Object, e As EventArgs) Handles btnStaffSalaryPrint.Click
        ' Prints lvStaffSalary with the same header layout as the other tabs.
        Call New RcPrintV2(lvStaffSalary, "급여계약", txtLoginName.Text, "", "", lvStaffSalary.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE).sbPrintDocument
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 회원 관리 문서 목록
    '----------------------------------------------------------------------------------------------------
    Private Sub lvMemberInfoFile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoFile.SelectedIndexChanged
        '-- 정보 반영
        intMemberDataKey = lvMemberInfoFile.fnSelectKey("FileKey")
    End Sub

    ''' <summary>
    ''' Enter in the keyword box and the search button both call update_info_detail, so either one
    ''' re-runs the same reload.
    ''' </summary>
    Private Sub txtMemberFileKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberFileKeyword.KeyEnter
        update_info_detail()
    End Sub

    Private Sub btnMemberFileKeyword_Click(sender As Object, e As EventArgs) Handles btnMemberFileKeyword.Click
        update_info_detail()
    End Sub

    ''' <summary>
    ''' Adding needs only a staff selection. The one-argument constructor opens frmStaffFileAdd
    ''' without a document key.
    ''' </summary>
    Private Sub btnMemberFileAdd_Click(sender As Object, e As EventArgs) Handles btnMemberFileAdd.Click
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try
            '-- 폼로드
            Dim f As New frmStaffFileAdd(intLoginKey)

            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_info_detail()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Editing passes the FileKey as well, so the same form opens for an existing document.
    ''' </summary>
    Private Sub btnMemberFileModify_Click(sender As Object, e As EventArgs) Handles btnMemberFileModify.Click
        '-- 검사
        If intLoginKey = 0 Then
            ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf intMemberDataKey = 0 Then
            ShowMsg("수정할 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try
            '-- 폼로드
            Dim f As New frmStaffFileAdd(intLoginKey, intMemberDataKey)

            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_info_detail()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The button and a double-click on a document both start a download.
    ''' </summary>
    Private Sub btnMemberFileDownload_Click(sender As Object, e As EventArgs) Handles btnMemberFileDownload.Click
        sbFileDownload()
    End Sub

    Private Sub lvMemberInfoFile_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoFile.DoubleClick
        sbFileDownload()
    End Sub

    ''' <summary>
    ''' The guard needs a non-zero key and at least one selected row, and both conditions are
    ''' evaluated because Or does not short-circuit. intLoginKey is not checked here.
    ''' </summary>
    Private Sub sbFileDownload()
        '-- 검사
        If intMemberDataKey = 0 Or lvMemberInfoFile.SelectedItems.Count = 0 Then
            ShowMsg("다운로드 받을 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If


        '-- 다운로드
        Try
            ' The stored file name and size are read from the first selected item's Tag through
            ' RcCode.fnCtype and fnCode; the guard above ensures that item exists.
            Dim strFileName As String = RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag).fnCode("DocFileName").ToString
            Dim strFileSize As Integer = RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag).fnCode("DocFileSize")
            ' The document key, stored name and size are passed to fnStaffFileDownload, which does
            ' the transfer.
            FUNC_FILE.fnStaffFileDownload(intMemberDataKey, strFileName, strFileSize)

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guard as the download: a key and a selected row.
    ''' </summary>
    Private Sub btnMemberFileRemove_Click(sender As Object, e As EventArgs) Handles btnMemberFileRemove.Click
        '-- 검사
        If intMemberDataKey = 0 Or lvMemberInfoFile.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        '-- 마지막 삭제 확인
        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        '-- 쿼리 실행
        Dim strFileName As String = RcCode.fnCtype(lvMemberInfoFile.SelectedItems(0).Tag).fnCode("DocFileName").ToString

        ' This path has no Try block. fnStaffFileRemove returns a Boolean; on False nothing is
        ' shown here, and the key and the lists stay unchanged.
        If FUNC_FILE.fnStaffFileRemove(intMemberDataKey, strFileName) Then
            ' Cleared only after a successful removal, then logged and reloaded.
            intMemberDataKey = 0

            '-- 작업 로그 입력
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "직원 파일 삭제", 0, 0, 0, 0)
            update_info_detail()

        End If
    End Sub

    Private Sub btnMemberFileExcel_Click(sender As Object, e As EventArgs) Handles btnMemberFileExcel.Click
        ' Export file is named staff name, underscore, 문서.
        RcExcel.fnExcelOutput(lvMemberInfoFile, txtLoginName.Text & "_" & "문서", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberFilePrint_Click(sender As Object, e As EventArgs) Handles btnMemberFilePrint.Click
        ' No filter text is appended, so Trim and TrimEnd leave this empty and the print receives
        ' an empty extra line.
        Dim strPrintAdd As String = ""

        strPrintAdd = strPrintAdd.Trim.TrimEnd("/")

        ' The header shows the staff name, the empty extra text and the document count.
        Call New RcPrintV2(lvMemberInfoFile, "문서", txtLoginName.Text, strPrintAdd, "", lvMemberInfoFile.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE).sbPrintDocument
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 작업 현환
    '----------------------------------------------------------------------------------------------------
    Private Sub dtpWorkDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpWorkDate.DateValueChanged
        ' Date change, Enter in the keyword box and the search button all call update_info_detail.
        update_info_detail()
    End Sub

    Private Sub txtWorkLogKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtWorkLogKeyword.KeyEnter
        update_info_detail()
    End Sub

    Private Sub btnWorkLogKeyword_Click(sender As Object, e As EventArgs) Handles btnWorkLogKeyword.Click
        update_info_detail()
    End Sub

    Private Sub btnWorkLogExcel_Click(sender As Object, e As EventArgs) Handles btnWorkLogExcel.Click
        RcExcel.fnExcelOutput(lvWorkLog, txtLoginName.Text & "_" & "작업현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnWorkLogPrint_Click(sender As Object, e As EventArgs) Handles btnWorkLogPrint.Click
        Dim strPrintAdd As String = ""

        ' Builds a header such as "D / ". Trim gives "D /", and TrimEnd then removes the slash,
        ' leaving "D " for the print.
        strPrintAdd &= dtpWorkDate.fnGetPrintDate & " / "
        strPrintAdd = strPrintAdd.Trim.TrimEnd("/")

        ' Prints lvWorkLog with the date header built above and the row count.
        Call New RcPrintV2(lvWorkLog, "작업현황", txtLoginName.Text, strPrintAdd, "", lvWorkLog.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE).sbPrintDocument
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 회원 리스트 기능
    '----------------------------------------------------------------------------------------------------
    '-- 리스트 선택시
    Private Sub lvStaff_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaff.SelectedIndexChanged
        ' Takes the LoginKey of the chosen staff row. The detail key is reset because any row it
        ' pointed to belonged to the previous staff member.
        intLoginKey = lvStaff.fnSelectKey("LoginKey")
        intMemberDataKey = 0

        ' update_info runs before update_info_detail, matching the order used whenever a new staff
        ' member is selected.
        update_info()
        update_info_detail()
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 좌우 슬라이드바 사이즈 조절
    '----------------------------------------------------------------------------------------------------
    '-- 슬라이드 이동시 설정 저장
    Private Sub Splitter1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles Splitter1.SplitterMoved

        '-- 최초 로드가 끝나면 설정을 저장한다.
        If FORM_LOAD_COMPLETE_TF Then
            ' The width is saved only after FORM_LOAD_COMPLETE_TF is set, so splitter moves during
            ' initial layout do not overwrite the stored width.
            My.Settings.CONFIG_MEMBERINFO_LIST_SIZE = pnlListSize.Size.Width
            My.Settings.Save()
        End If

    End Sub

    Private Sub Splitter1_MouseEnter(sender As Object, e As EventArgs) Handles Splitter1.MouseEnter
        ' Hover highlight that shows the splitter can be dragged; MouseLeave restores the grey.
        Splitter1.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter1_MouseLeave(sender As Object, e As EventArgs) Handles Splitter1.MouseLeave
        ' Grey with equal RGB components, matching Splitter2's idle color.
        Splitter1.BackColor = Color.FromArgb(180, 180, 180)
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 상하 슬라이드바 사이즈 조절
    '----------------------------------------------------------------------------------------------------
    '-- 슬라이드 이동시 설정 저장
    Private Sub Splitter2_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles Splitter2.SplitterMoved

        '-- 최초 로드가 끝나면 설정을 저장한다.
        If FORM_LOAD_COMPLETE_TF Then
            '-- 최대값 제한
            If pnlBase.Size.Height > 584 Then pnlBase.Size = New Size(pnlBase.Size.Width, 584)

            ' pnlBase height has already been capped at 584 above, so dragging to 620 snaps back
            ' and 584 is stored. The height is saved only when the view mode setting is A.
            If My.Settings.CONFIG_MEMBERINFO_VIEW_MODE = "A" Then
                My.Settings.CONFIG_MEMBERINFO_BASE_SIZE = pnlBase.Size.Height
                My.Settings.Save()
            End If
        End If
    End Sub

    Private Sub Splitter2_MouseEnter(sender As Object, e As EventArgs) Handles Splitter2.MouseEnter
        ' Same hover highlight as Splitter1.
        Splitter2.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter2_MouseLeave(sender As Object, e As EventArgs) Handles Splitter2.MouseLeave
        ' Restores the idle grey used by both splitters.
        Splitter2.BackColor = Color.FromArgb(180, 180, 180)
    End Sub

    '----------------------------------------------------------------------------------------------------
    '-- 화면 전개 및 축소 화살표 클릭
    '----------------------------------------------------------------------------------------------------
    '-- 수평
    Private Sub btnExpand_Click(sender As Object, e As EventArgs) Handles btnExpand.Click
        ' The expanded width is 80% of this control's width; for example, a width of 1000 gives
        ' 800. Assigning the Double to an Integer rounds it.
        Dim intExpandSize As Integer = Me.Size.Width * 0.8

        '-- 좌측 리스트 사이즈가 최대크기 이상이면
        If pnlListSize.Size.Width >= intExpandSize Then
            '-- 축소
            pnlListSize.Size = New Size(240, pnlListSize.Size.Height)
            ' The list is at or beyond 800 in that example, so it collapses to 240 and the arrow
            ' image switches to index 1.
            btnExpand.ImageIndex = 1
        Else
            '-- 확대
            pnlListSize.Size = New Size(intExpandSize, pnlListSize.Size.Height)
            ' Otherwise the list widens to the computed size and shows image 0, so the next click
            ' collapses it.
            btnExpand.ImageIndex = 0
        End If
    End Sub

    '-- 수직
    Private Sub btnExpandV_Click(sender As Object, e As EventArgs) Handles btnExpandV.Click
        ' The target height is the smaller of this control's height and 584.
        Dim intFullSize As Integer = Me.Size.Height


        ' For example, a height of 500 keeps 500, while 700 falls to the else branch and uses 584.
        If intFullSize < 584 Then
            intFullSize = Me.Size.Height
        Else
            intFullSize = 584
        End If

        '-- 상세정보 화면 크기가 최대크기 이상이면
        If pnlBase.Size.Height >= intFullSize Then
            '-- 축소
            pnlBase.Size = New Size(pnlBase.Size.Width, 328)
            ' A panel already at or above the target collapses to 328 with image 3; otherwise it
            ' grows to the target and shows image 2.
            btnExpandV.ImageIndex = 3
        Else
            '-- 확대
            pnlBase.Size = New Size(pnlBase.Size.Width, intFullSize)
            btnExpandV.ImageIndex = 2
        End If
    End Sub
End Class
