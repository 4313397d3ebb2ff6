' Saves a staff login and runs the field checks around it. The OK handler sends every field and
' permission box to CS_LOGINUSER_INSERT and reads back a key or a negative code, treating the save
' as a new registration when intLoginKey is 0 and as an edit otherwise. Helper handlers check a
' login id against CS_USER_SELECT_DUPLICHECK, fill the address from frmZipApi and confirm a bank
' account holder over HTTP. Others enable or disable boxes as use, mobile login, admin rights, end
' date and masking options change. intLoginKey, blnLoginUserTF and FORM_LOAD_COMPLETE_TF are
' shared with the rest of the partial class.
Imports RiverControl

Partial Public Class frmStaffAdd
    Inherits frm00ShowDialog

    '저장
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click

        ' When validation fails, the panel and buttons are unlocked here because the Finally block
        ' below only runs once the Try has started.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Cursor = Cursors.WaitCursor

            Dim strPwd As String = ""

            ' Only a typed password is hashed, wrapped in fixed text before and after it; a blank
            ' box sends an empty @LoginPwd.
            If txtLoginPwd.Text.Length > 0 Then
                strPwd = RcUserLib.fnGetMD5("ho" & txtLoginPwd.Text & "use")
            End If

            ' One call carries every field. @NameMaskingTF packs two boxes into one number:
            ' unchecked is 0, checked with the type box is 1, and checked without it is 2.
            Dim intBizKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_INSERT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                            New SqlClient.SqlParameter("@StaffCode", txtStaffCode.Text),
                                            New SqlClient.SqlParameter("@LoginGroupKey", cboLoginGroupKey.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@LoginPositionKey", cboLoginPositionKey.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@LoginGradeKey", cboLoginGradeKey.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@WorkTypeKey", cboWorkTypeKey.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@MajorTask", txtMajorTask.Text),
                                            New SqlClient.SqlParameter("@StaffTel", txtStaffTel.Text),
                                            New SqlClient.SqlParameter("@StaffAddr", txtStaffAddr.Text),
                                            New SqlClient.SqlParameter("@StaffZip", txtStaffZip.Text),
                                            New SqlClient.SqlParameter("@StaffGender", 0),
                                            New SqlClient.SqlParameter("@BirthYear", cboBirthYear.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@BirthMonth", cboBirthMonth.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@BirthDay", cboBirthDay.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@LunarTF", chkLunarTF.Checked),
                                            New SqlClient.SqlParameter("@BankName", cboBankName.fnGetSelectedText),
                                            New SqlClient.SqlParameter("@AccountNumber", txtAccountNumber.Text),
                                            New SqlClient.SqlParameter("@EtcInfo1", txtEtcInfo1.Text),
                                            New SqlClient.SqlParameter("@EtcInfo2", txtEtcInfo2.Text),
                                            New SqlClient.SqlParameter("@StartDate", dtpStartDate.Value),
                                            New SqlClient.SqlParameter("@HolidayCount", txtHolidayCount.GetMoneyValueInt),
                                            New SqlClient.SqlParameter("@EndTF", chkEndTF.Checked),
                                            New SqlClient.SqlParameter("@EndDate", dtpEndDate.Value),
                                            New SqlClient.SqlParameter("@LoginId", txtLoginId.Text),
                                            New SqlClient.SqlParameter("@LoginPwd", strPwd),
                                            New SqlClient.SqlParameter("@LoginName", txtLoginName.Text),
                                            New SqlClient.SqlParameter("@LoginMobile", txtLoginMobile.Text),
                                            New SqlClient.SqlParameter("@LoginEmail", txtLoginEmail.Text),
                                            New SqlClient.SqlParameter("@LoginEtcMemo", txtLoginEtcMemo.Text),
                                            New SqlClient.SqlParameter("@UseTF", chkUseTF.Checked),
                                            New SqlClient.SqlParameter("@MobileTF", chkMobileTF.Checked),
                                            New SqlClient.SqlParameter("@AdminPermitTF", chkAdminPermitTF.Checked),
                                            New SqlClient.SqlParameter("@AllMemberShowTF", chkAllMemberShowTF.Checked),
                                            New SqlClient.SqlParameter("@AllGroupShowTF", chkAllGroupShowTF.Checked),
                                            New SqlClient.SqlParameter("@OutReserveTF", chkOutReserveTF.Checked),
                                            New SqlClient.SqlParameter("@MasterTF", chkMasterTF.Checked),
                                            New SqlClient.SqlParameter("@MenuMemberPaymentTF", chkMenuMemberPaymentTF.Checked),
                                            New SqlClient.SqlParameter("@MenuReserveTF", chkMenuReserveTF.Checked),
                                            New SqlClient.SqlParameter("@MenuCounselTF", chkMenuCounselTF.Checked),
                                            New SqlClient.SqlParameter("@MenuAttendTF", chkMenuAttendTF.Checked),
                                            New SqlClient.SqlParameter("@MenuPointTF", chkMenuPointTF.Checked),
                                            New SqlClient.SqlParameter("@MenuFileTF", chkMenuFileTF.Checked),
                                            New SqlClient.SqlParameter("@MenuLogisTF", chkMenuLogisTF.Checked),
                                            New SqlClient.SqlParameter("@MenuPaymentTF", chkMenuPaymentTF.Checked),
                                            New SqlClient.SqlParameter("@MenuStatusTF", chkMenuStatusTF.Checked),
                                            New SqlClient.SqlParameter("@MenuProductTF", chkMenuProductTF.Checked),
                                            New SqlClient.SqlParameter("@MenuStockTF", chkMenuStockTF.Checked),
                                            New SqlClient.SqlParameter("@MenuAgentTF", chkMenuAgentTF.Checked),
                                            New SqlClient.SqlParameter("@MenuAccountTF", chkMenuAccountTF.Checked),
                                            New SqlClient.SqlParameter("@MenuStaffTF", chkMenuStaffTF.Checked),
                                            New SqlClient.SqlParameter("@PermitMemberAddTF", chkPermitMemberAddTF.Checked),
                                            New SqlClient.SqlParameter("@PermitMemberRemoveTF", chkPermitMemberRemoveTF.Checked),
                                            New SqlClient.SqlParameter("@PermitInfoAddTF", chkPermitInfoAddTF.Checked),
                                            New SqlClient.SqlParameter("@PermitInfoRemoveTF", chkPermitInfoRemoveTF.Checked),
                                            New SqlClient.SqlParameter("@PermitMemberUserTF", chkPermitMemberUserTF.Checked),
                                            New SqlClient.SqlParameter("@NameMaskingTF", IIf(chkNameMaskingTF.Checked, IIf(chkNameMaskingTypeTF.Checked, 1, 2), 0)),
                                            New SqlClient.SqlParameter("@MaskingListTF", chkMaskingListTF.Checked),
                                            New SqlClient.SqlParameter("@MaskingAllTF", chkMaskingListTF.Checked And Not chkMaskingAllTF.Checked),
                                            New SqlClient.SqlParameter("@SmsTF", chkSmsTF.Checked),
                                            New SqlClient.SqlParameter("@ExcelTF", chkExcelTF.Checked),
                                            New SqlClient.SqlParameter("@PrintTF", chkPrintTF.Checked),
                                            New SqlClient.SqlParameter("@PrintFormTF", chkPrintFormTF.Checked),
                                            New SqlClient.SqlParameter("@NameModifyTF", rcNameModifyTF.Enabled And rcNameModifyTF.Checked)))

            ' Any positive return counts as saved; the value itself is not used further.
            If intBizKey > 0 Then

                ' An intLoginKey of 0 marks a new staff member, so the work log records an insert;
                ' otherwise it records an update.
                If intLoginKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 직원 등록", 0, 0, 0, 0, False)
                    ShowMsg("새로운 직원이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 직원 수정", 0, 0, 0, 0, False)
                    ShowMsg("직원 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult on a form shown with ShowDialog closes it and hands OK to
                ' the caller.
                DialogResult = Windows.Forms.DialogResult.OK

            Else

                ' -1 means the login id is taken, -2 a clash with a registered or admin name, and
                ' -3 that the user limit is reached; focus moves to the box to change. Zero and
                ' other negatives get the generic error.
                If intBizKey = -1 Then
                    ShowMsg("사용중인 아이디입니다. 다른 아이디를 입력하세요.", MsgBoxStyle.Exclamation)
                    txtLoginId.Focus()
                ElseIf intBizKey = -2 Then
                    ShowMsg("등록된 이름 또는 관리자 이름과 중복됩니다. 다른 이름을 입력하세요.", MsgBoxStyle.Exclamation)
                    txtLoginName.Focus()
                ElseIf intBizKey = -3 Then
                    ShowMsg("등록 가능한 최대 사용자 수를 초과하였습니다.", MsgBoxStyle.Exclamation)
                    txtLoginName.Focus()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If

            End If

        Catch ex As Exception

            fnErrorReport(Text, ex)

        Finally

            ' Runs after success, a server code or an exception, so the form is usable again on
            ' every path.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure: both boxes filled, then the first at
    ''' least 6 characters, then equality. So "abc12" typed twice is reported as too short, not as
    ''' matching.
    ''' </summary>
    Private Function fnPwdInputCheck() As Boolean
        If txtLoginPwd.Text.Length = 0 Then
            ShowMsg("비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtLoginPwd2.Text.Length = 0 Then
            ShowMsg("비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtLoginPwd.Text.Length < 6 Then
            ShowMsg("비밀번호가 너무 짧습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtLoginPwd.Text <> txtLoginPwd2.Text Then
            ShowMsg("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function

    '아이디 중복체크
    Private Sub btnDupliCheck_Click(sender As Object, e As EventArgs) Handles btnDupliCheck.Click

        ' The id must be at least 6 characters and pass fnValidSpCharTF before the server is
        ' asked.
        If txtLoginId.Text.Length < 6 Then
            ShowMsg("아이디는 6자 이상으로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If RcUserLib.fnValidSpCharTF(txtLoginId.Text) = False Then
            ShowMsg("아이디에 특수 문자는 사용할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Cursor = Cursors.WaitCursor

            Dim intCnt As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SELECT_DUPLICHECK", New SqlClient.SqlParameter("@UserId", txtLoginId.Text)))

            ' A count above zero means the id is already in use. On success the id box and its
            ' button are locked, so the checked id cannot be edited afterwards.
            If intCnt > 0 Then
                ShowMsg("아쉽지만 누군가 사용중인 아이디입니다.", MsgBoxStyle.Exclamation)
                txtLoginId.Focus()
            Else
                ShowMsg("멋진 아이디입니다. 사용해도 좋습니다.", MsgBoxStyle.Information)
                txtLoginId.Enabled = False
                btnDupliCheck.Enabled = False
            End If

        Catch ex As Exception

            fnErrorReport(Text, ex)

        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    '주소검색
    Private Sub btnZipSearch_Click(sender As Object, e As EventArgs) Handles btnZipSearch.Click
        ' Using disposes the search dialog; zip and address are copied only when it returns OK.
        Using frmZip As New frmZipApi(Icon)

        If frmZip.ShowDialog = DialogResult.OK Then
            txtStaffZip.Text = frmZip.strZip
            txtStaffAddr.Text = frmZip.strAddress
        End If
        End Using

    End Sub

    '예금주 조회
    Private Sub btnBankConfirm_Click(sender As Object, e As EventArgs) Handles btnBankConfirm.Click

        ' Key 0 is the unselected entry, so a bank and an account number are both required before
        ' any request.
        If cboBankName.fnGetSelectedKey = 0 Then
            ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtAccountNumber.Text.Length = 0 Then
            ShowMsg("계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim strResultCode As String = ""
        Dim strResultName As String = ""

        Try

            Cursor = Cursors.WaitCursor

            ' The bank code sits in the selected item's second code slot, and banks with an empty
            ' code cannot be looked up. Exit Sub here still runs the Finally block that restores
            ' the cursor.
            Dim strBankCode As String = CStr(cboBankName.fnGetSelectedRcCode().fnCode(1))

            If strBankCode.Length = 0 Then
                ShowMsg("예금주를 조회할 수 없는 은행입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The hash covers a fixed key, the bank code and the account number, and it is sent
            ' with the escaped values as query parameters of a POST request.
            Dim strHash As String = RcUserLib.fnGetMD5("YOUR_HASH_KEY" & strBankCode & txtAccountNumber.Text)
            Dim strJson As String = RcUserLib.fnHttpWebReq("http://bankcheck.example/kb/getBankingName.aspx?mnrcvBnkCd=" & Uri.EscapeDataString(strBankCode) & "&mnrcvAcno=" & Uri.EscapeDataString(txtAccountNumber.Text) & "&hash=" & strHash, "", "POST", "UTF-8", "")

            ' The reply is split after two characters: a leading "OK" marks success, and the rest
            ' is the holder name or a message. A reply shorter than two characters makes Substring
            ' throw, which the Catch reports.
            strResultCode = strJson.Substring(0, 2)
            strResultName = strJson.Substring(2)

        Catch ex As Exception

            fnErrorReport(Text, ex)

        Finally
            Cursor = Cursors.Default
        End Try


        ' This runs after the Finally, so the cursor is back to default before any message
        ' appears.
        If strResultCode.Equals("OK") Then

            ' An empty login name is filled from the holder name. A typed name must match it
            ' exactly; otherwise the holder is shown in the warning and the typed name is kept.
            If txtLoginName.Text.Length = 0 Or strResultName = txtLoginName.Text Then
                txtLoginName.Text = strResultName
                ShowMsg("예금주 확인이 완료되었습니다.", MsgBoxStyle.Information)
            Else
                ShowMsg("입력한 예금주와 계좌의 예금주가 일치하지 않습니다." & vbCrLf & "(예금주: " & strResultName & ")", MsgBoxStyle.Exclamation)
            End If

        Else
            ' For any code other than OK, the remainder of the reply is shown as the message.
            ShowMsg(strResultName, MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub txtLoginName_TextChanged(sender As Object, e As EventArgs) Handles txtLoginName.TextChanged

        ' Only an existing login (intLoginKey above 0) enables rcNameModifyTF, and the save sends
        ' @NameModifyTF as True only when that box is both enabled and checked.
        If intLoginKey > 0 Then
            rcNameModifyTF.Enabled = True
        End If

    End Sub

    Private Sub chkAdminPermitTF_CheckedChanged() Handles chkAdminPermitTF.CheckedChanged
        ' Skipped until the form has finished loading, so setting the box from stored data raises
        ' no confirmation.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        If chkAdminPermitTF.Checked Then
            ' Answering No unchecks the box, which raises this handler again; the rest then runs
            ' with the box cleared.
            If ShowMsg("관리자 권한을 부여하면, 탈퇴 등의 일부 기능을 제외한 동일한 권한을 가지게 됩니다. 그래도 계속하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then
                chkAdminPermitTF.Checked = False
            End If
        End If

        ' A checked admin box disables the menu, add/remove permission and output boxes. The staff
        ' menu, member-user permission, show-all and masking boxes are not touched here.
        chkMenuMemberPaymentTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuReserveTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuCounselTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuAttendTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuPointTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuFileTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuLogisTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuPaymentTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuStatusTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuProductTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuStockTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuAgentTF.Enabled = Not chkAdminPermitTF.Checked
        chkMenuAccountTF.Enabled = Not chkAdminPermitTF.Checked

        chkPermitMemberAddTF.Enabled = Not chkAdminPermitTF.Checked
        chkPermitMemberRemoveTF.Enabled = Not chkAdminPermitTF.Checked
        chkPermitInfoAddTF.Enabled = Not chkAdminPermitTF.Checked
        chkPermitInfoRemoveTF.Enabled = Not chkAdminPermitTF.Checked

        chkSmsTF.Enabled = Not chkAdminPermitTF.Checked
        chkExcelTF.Enabled = Not chkAdminPermitTF.Checked
        chkPrintTF.Enabled = Not chkAdminPermitTF.Checked
        chkPrintFormTF.Enabled = Not chkAdminPermitTF.Checked
    End Sub

    Private Sub chkUseTF_CheckedChanged() Handles chkUseTF.CheckedChanged
        ' Both login boxes share sbLoginUserChange, so toggling either one re-evaluates the whole
        ' login section.
        sbLoginUserChange()
    End Sub

    Private Sub chkMobileTF_CheckedChanged() Handles chkMobileTF.CheckedChanged
        sbLoginUserChange()
    End Sub

    Private Sub sbLoginUserChange()

        ' Login fields and permission boxes open when either ordinary or mobile login is on; with
        ' both off, they are all disabled.
        If chkUseTF.Checked Or chkMobileTF.Checked Then

            ' When blnLoginUserTF is set, the id box and the duplicate check stay disabled while
            ' the password and permission boxes open.
            If blnLoginUserTF Then
                txtLoginId.Enabled = False
                btnDupliCheck.Enabled = False
            Else
                txtLoginId.Enabled = True
                btnDupliCheck.Enabled = True
            End If

            txtLoginPwd.Enabled = True
            txtLoginPwd2.Enabled = True
            chkAdminPermitTF.Enabled = True
            chkAllMemberShowTF.Enabled = True
            chkAllGroupShowTF.Enabled = True
            chkMenuMemberPaymentTF.Enabled = True
            chkMenuReserveTF.Enabled = True
            chkMenuCounselTF.Enabled = True
            chkMenuAttendTF.Enabled = True
            chkMenuPointTF.Enabled = True
            chkMenuFileTF.Enabled = True
            chkMenuLogisTF.Enabled = True
            chkMenuPaymentTF.Enabled = True
            chkMenuStatusTF.Enabled = True
            chkMenuProductTF.Enabled = True
            chkMenuStockTF.Enabled = True
            chkMenuAgentTF.Enabled = True
            chkMenuAccountTF.Enabled = True
            chkMenuStaffTF.Enabled = True
            chkPermitMemberAddTF.Enabled = True
            chkPermitMemberRemoveTF.Enabled = True
            chkPermitInfoAddTF.Enabled = True
            chkPermitInfoRemoveTF.Enabled = True
            chkSmsTF.Enabled = True
            chkExcelTF.Enabled = True
            chkPrintTF.Enabled = True
            chkPrintFormTF.Enabled = True

        Else

            txtLoginId.Enabled = False
            btnDupliCheck.Enabled = False
            txtLoginPwd.Enabled = False
            txtLoginPwd2.Enabled = False
            chkAdminPermitTF.Enabled = False
            chkAllMemberShowTF.Enabled = False
            chkAllGroupShowTF.Enabled = False
            chkMenuMemberPaymentTF.Enabled = False
            chkMenuReserveTF.Enabled = False
            chkMenuCounselTF.Enabled = False
            chkMenuAttendTF.Enabled = False
            chkMenuPointTF.Enabled = False
            chkMenuFileTF.Enabled = False
            chkMenuLogisTF.Enabled = False
            chkMenuPaymentTF.Enabled = False
            chkMenuStatusTF.Enabled = False
            chkMenuProductTF.Enabled = False
            chkMenuStockTF.Enabled = False
            chkMenuAgentTF.Enabled = False
            chkMenuAccountTF.Enabled = False
            chkMenuStaffTF.Enabled = False
            chkPermitMemberAddTF.Enabled = False
            chkPermitMemberRemoveTF.Enabled = False
            chkPermitInfoAddTF.Enabled = False
            chkPermitInfoRemoveTF.Enabled = False
            chkSmsTF.Enabled = False
            chkExcelTF.Enabled = False
            chkPrintTF.Enabled = False
            chkPrintFormTF.Enabled = False

        End If
    End Sub

    Private Sub chkEndTF_CheckedChanged() Handles chkEndTF.CheckedChanged
        ' The end date is editable only while chkEndTF is checked, but its value is sent on save
        ' either way.
        dtpEndDate.Enabled = chkEndTF.Checked
    End Sub

    Private Sub chkMaskingTF_CheckedChanged() Handles chkMaskingListTF.CheckedChanged
        ' chkMaskingAllTF can be changed only while list masking is on.
        chkMaskingAllTF.Enabled = chkMaskingListTF.Checked
    End Sub

    Private Sub chkNameMaskingTF_CheckedChanged() Handles chkNameMaskingTF.CheckedChanged
        ' The type box chooses between values 1 and 2 of @NameMaskingTF, so it is enabled only
        ' while name masking is on.
        chkNameMaskingTypeTF.Enabled = chkNameMaskingTF.Checked
    End Sub

End Class
