' Handles the dialog's buttons and field events, with saving as the main path. btnOk_Click runs
' fnFormValidCheck, saves the member through one stored procedure, then saves the company and bank
' rows under the returned key, logs the work and closes with OK. intMemberKey sets the mode: 0
' adds a member, and a positive key updates one. The duplicate checks can switch a new entry to an
' existing member by setting that key and loading its data. The after-work menu picks a follow-up
' code that the caller reads through fnGetAfterWork.
Imports RiverControl
Partial Public Class frmMemberAddNew
    Inherits frm00ShowDialog

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' fnFormValidCheck disables the panel and both buttons and never turns them back on, so
        ' this branch has to restore them before leaving. On success the Finally block below
        ' restores them instead.
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor

            ' A combo with items but no selection is moved to its first entry. An empty combo is
            ' refilled but left with no index set, so its selected key comes from whatever the
            ' refill selects.
            If cboMemberGroup.Items.Count > 0 Then
                If cboMemberGroup.SelectedIndex = -1 Then cboMemberGroup.SelectedIndex = 0
            Else
                fnSetAutoComboGroup(cboMemberGroup, CUSTOM_NAME_MEMBERGROUP & " 선택")
            End If

            If cboUserName.Items.Count > 0 Then
                If cboUserName.SelectedIndex = -1 Then cboUserName.SelectedIndex = 0
            Else
                fnSetAutoComboLoginUserName(cboUserName, CUSTOM_NAME_USERNAME & " 선택")
            End If

            If cboAgeRange.Items.Count > 0 Then
                If cboAgeRange.SelectedIndex = -1 Then cboAgeRange.SelectedIndex = 0
            Else
                fnSetAutoComboAgeRange(cboAgeRange, CUSTOM_NAME_AGERANGE & " 선택")
            End If

            Dim intGroupKey As Integer = cboMemberGroup.fnGetSelectedKey
            ' With name masking on, the text box may hold a masked name, so the stored
            ' strMemberName from the load is sent instead of the box text.
            If VARS_NAME_MASK_TF = 0 Then
                strMemberName = txtMemberName.Text
            End If
            ' Dashes are stripped before saving, so "010-1234-5678" is stored as "01012345678".
            ' With mobile masking on, the raw numbers kept at load time are sent instead.
            If VARS_MOBILE_MASK_INFO_TF = 0 Then
                strMobile1 = txtMobile1.Text.Replace("-", "")
                strMobile2 = txtMobile2.Text.Replace("-", "")
            End If
            ' The scalar result is read as follows: above 0 is the saved member's key, -3 is the
            ' member limit, and any other value is a generic error. The memo's CRLF pairs become
            ' LF, which reverses the conversion done when the member is loaded.
            Dim intResult As Integer = fnGetExecProcScalar(SV_MAIN,
                                   "CS_MEMBER_INSERT",
                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                           New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                           New SqlClient.SqlParameter("@MemberGroupKey", intGroupKey),
                           New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserName)),
                           New SqlClient.SqlParameter("@MemberNo", txtMemberNo.Text),
                           New SqlClient.SqlParameter("@MemberName", strMemberName),
                           New SqlClient.SqlParameter("@CallName", txtCallName.Text),
                           New SqlClient.SqlParameter("@NickName", txtNickName.Text),
                           New SqlClient.SqlParameter("@Gender", rsGender.fnGetValue),
                           New SqlClient.SqlParameter("@AgeRange", cboAgeRange.fnGetSelectedKey),
                           New SqlClient.SqlParameter("@Mobile1", strMobile1),
                           New SqlClient.SqlParameter("@Mobile2", strMobile2),
                           New SqlClient.SqlParameter("@TelNum", txtTelNum.Text.Replace("-", "")),
                           New SqlClient.SqlParameter("@FaxNum", txtFaxNum.Text.Replace("-", "")),
                           New SqlClient.SqlParameter("@TelMemo", txtTelMemo.Text),
                           New SqlClient.SqlParameter("@MemberPoint", txtMemberPoint.GetMoneyValue),
                           New SqlClient.SqlParameter("@CardNumber", txtCardNumber.Text),
                           New SqlClient.SqlParameter("@KioskPwd", txtKioskPwd.Text),
                           New SqlClient.SqlParameter("@MemberAddr", txtMemberAddr.Text),
                           New SqlClient.SqlParameter("@MemberZip", txtMemberZip.Text),
                           New SqlClient.SqlParameter("@Email", txtEmail.Text),
                           New SqlClient.SqlParameter("@Homepage", txtHomepage.Text),
                           New SqlClient.SqlParameter("@RegReasonKey", CInt(RcCode.fnGetComboValue(cboRegReason, "0"))),
                           New SqlClient.SqlParameter("@AdverChannelKey", CInt(RcCode.fnGetComboValue(cboAdverChannel, "0"))),
                           New SqlClient.SqlParameter("@BirthYear", txtBirthYear.GetMoneyValueInt),
                           New SqlClient.SqlParameter("@BirthMonth", cboBirthMonth.fnGetSelectedKey),
                           New SqlClient.SqlParameter("@BirthDay", txtBirthDay.GetMoneyValueInt),
                           New SqlClient.SqlParameter("@LunarTF", chkLunarTF.Checked),
                           New SqlClient.SqlParameter("@WeddingYear", txtWeddingYear.GetMoneyValueInt),
                           New SqlClient.SqlParameter("@WeddingMonth", cboWeddingMonth.fnGetSelectedKey),
                           New SqlClient.SqlParameter("@WeddingDay", txtWeddingDay.GetMoneyValueInt),
                           New SqlClient.SqlParameter("@AnniName", ""),
                           New SqlClient.SqlParameter("@AnniYear", 0),
                           New SqlClient.SqlParameter("@AnniMonth", 0),
                           New SqlClient.SqlParameter("@AnniDay", 0),
                           New SqlClient.SqlParameter("@CounselTF", chkCounselTF.Checked),
                           New SqlClient.SqlParameter("@CounselReserve", dtpCounselReserve.Value),
                           New SqlClient.SqlParameter("@CarName", txtCarName.Text),
                           New SqlClient.SqlParameter("@CarNumber", txtCarNumber.Text),
                           New SqlClient.SqlParameter("@RegDate", dtpRegDate.Value),
                           New SqlClient.SqlParameter("@EndTF", chkEndTF.Checked),
                           New SqlClient.SqlParameter("@EndDate", dtpEndDate.Value),
                           New SqlClient.SqlParameter("@EtcInfo1", txtEtcInfo1.Text),
                           New SqlClient.SqlParameter("@EtcInfo2", txtEtcInfo2.Text),
                           New SqlClient.SqlParameter("@SmsTF", chkSmsTF.Checked),
                           New SqlClient.SqlParameter("@PushTF", chkPushTF.Checked),
                           New SqlClient.SqlParameter("@EmailTF", chkEmailTF.Checked),
                           New SqlClient.SqlParameter("@MarketingTF", chkMarketingTF.Checked),
                           New SqlClient.SqlParameter("@MarketingPushTF", chkMarketingPushTF.Checked),
                           New SqlClient.SqlParameter("@MarketingEmailTF", chkMarketingEmailTF.Checked),
                           New SqlClient.SqlParameter("@MarketingFaxTF", chkMarketingFaxTF.Checked),
                           New SqlClient.SqlParameter("@EtcMemo", txtMemberMemo.Text.Replace(vbNewLine, vbLf))
                           )
            ' Company and bank details are saved in both add and edit mode under the key returned
            ' above, and their own results are not checked.
            If intResult > 0 Then
                '회사 및 회계정보 저장
                fnGetExecProcScalar(SV_MAIN,
                                "CS_MEMBER_COMPANY_INSERT",
                        New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", intResult),
                        New SqlClient.SqlParameter("@JobName", txtJobName.Text),
                        New SqlClient.SqlParameter("@CompanyTitle", txtCompanyTitle.Text),
                        New SqlClient.SqlParameter("@CompanyNum", txtCompanyNum.Text),
                        New SqlClient.SqlParameter("@CompanyOwner", txtCompanyOwner.Text),
                        New SqlClient.SqlParameter("@MajorTask", txtMajorTask.Text),
                        New SqlClient.SqlParameter("@JobPart", txtJobPart.Text),
                        New SqlClient.SqlParameter("@JobPosition", txtJobPosition.Text),
                        New SqlClient.SqlParameter("@TelNum", txtCompanyTel.Text.Replace("-", "")),
                        New SqlClient.SqlParameter("@FaxNum", txtCompanyFax.Text.Replace("-", "")),
                        New SqlClient.SqlParameter("@CompanyAddr", txtCompanyAddr.Text)
                        )
                fnGetExecProcScalar(SV_MAIN,
                                "CS_MEMBER_BANKINFO_INSERT",
                        New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", intResult),
                        New SqlClient.SqlParameter("@BankName", RcCode.fnGetComboValue(cboBankName)),
                        New SqlClient.SqlParameter("@BankNickname", txtBankNickname.Text),
                        New SqlClient.SqlParameter("@AccountNumber", txtAccountNumber.Text),
                        New SqlClient.SqlParameter("@BankOwner", txtBankOwner.Text)
                        )
                ' A key of 0 means this was an insert. Storing the new key lets fnGetMemberKey
                ' return it to the caller after the dialog closes.
                If intMemberKey = 0 Then
                    intMemberKey = intResult
                    fnAddWorking(WORK_INSERT, "회원 등록", intMemberKey)
                    ShowMsg("회원 등록이 완료되었습니다.", MsgBoxStyle.Information)
                    If VARS_LOGIN_TEST_MODE_TF = False Then
                        Dim strMemberInfo As String
                        ' The notice text is built as name, then "(", then gender text, then an
                        ' optional age part. For example, an age key of 30 gives "A(M, 30"
                        ' followed by the age suffix and ")". Key -1 means nothing is selected and
                        ' just closes the bracket, and key 0 uses a fixed label instead of a
                        ' number.
                        strMemberInfo = txtMemberName.Text & "(" & rsGender.fnGetText
                        Dim strUserRegid As String = ""
                        ' The push target is the GcmRegId code attached to the selected user item,
                        ' if that item carries one.
                        If cboUserName.SelectedIndex > -1 AndAlso RcCode.fnCtype(cboUserName.SelectedItem).fnCodeExists("GcmRegId") Then
                            strUserRegid = RcCode.fnCtype(cboUserName.SelectedItem).fnCode("GcmRegId").ToString
                        End If
                        Dim intAgeRange As Integer = RcCode.fnGetComboValue(cboAgeRange, "-1")
                        If intAgeRange = -1 Then
                            strMemberInfo = strMemberInfo & ")"
                        Else
                            If intAgeRange = 0 Then
                                strMemberInfo = strMemberInfo & ", 영유아)"
                            Else
                                strMemberInfo = strMemberInfo & ", " & RcCode.fnGetComboValue(cboAgeRange, "-1") & "대)"
                            End If
                        End If

                        strMemberInfo = strMemberInfo & "님이 새로운 회원으로 등록되었습니다."

                        Try
                            Dim objFcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                            ' PUSH_NEWMEM_TF 1 or 3 notifies the admin, and 2 or 3 notifies the
                            ' assigned user. The user is skipped when the user's id equals the
                            ' admin's, so the same device is not notified twice. Any push failure
                            ' is swallowed so it cannot undo a completed save.
                            If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (PUSH_NEWMEM_TF = 1 Or PUSH_NEWMEM_TF = 3) Then objFcm.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, "회원 등록", strMemberInfo)
                            If strUserRegid.Length > 0 And VARS_LOGIN_USER_REGID_ADMIN <> strUserRegid And (PUSH_NEWMEM_TF = 2 Or PUSH_NEWMEM_TF = 3) Then objFcm.SendNotify(strUserRegid, "회원 등록", strMemberInfo)
                        Catch ex As Exception

                        End Try

                    End If
                    ' These settings are written only after a successful add. sbInitPermit reads
                    ' them, so the next new-member dialog starts with the same auto-number and
                    ' after-work choice.
                    My.Settings.CONFIG_AUTO_MEMBERNO = chkAutoMemberNo.Checked
                    My.Settings.CONFIG_MEMBER_AFTER_WORK = intOkAfterWorkType
                    My.Settings.Save()
                Else
                    '업데이트
                    fnAddWorking(WORK_UPDATE, "회원 정보 수정", intMemberKey)
                    ' blnEndTF and dtEndDate hold the values loaded from the database, so a change
                    ' is logged as old state to new state. A changed end date is logged only when
                    ' the end state itself also changed.
                    If blnEndTF <> chkEndTF.Checked Then
                        '만기여부와 날짜 수정하는 경우
                        fnAddWorking(WORK_UPDATE, "만기상태 변경(" & IIf(blnEndTF, "만기", "등록") & "→" & IIf(chkEndTF.Checked, "만기", "등록") & ")", intMemberKey)
                        If dtEndDate <> dtpEndDate.Value Then fnAddWorking(WORK_UPDATE, "만기일자 변경(" & fnFormatDate(dtEndDate) & "→" & fnFormatDate(dtpEndDate.Value) & ")", intMemberKey)
                    End If
                    ShowMsg("회원 정보 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If


                ' Setting DialogResult closes the modal dialog and hands OK to the caller.
                DialogResult = DialogResult.OK
            Else
                If intResult = -3 Then
                    ShowMsg("등록 가능한 회원수를 초과하였습니다. 고객센터 - [회원 제한 해제]를 통하여 추가할 수 있습니다.", MsgBoxStyle.Exclamation)
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If

            End If


        Catch ex As Exception
            ' Any exception in the save path is reported here. Finally then re-enables the
            ' controls and resets the cursor either way.
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOkAfterMenu_Click(sender As Object, e As EventArgs) Handles btnOkAfterMenu.Click
        ' Point(0, Height) is relative to the button, so the menu opens directly under its
        ' bottom-left corner.
        ContextMenuStrip1.Show(btnOkAfterMenu, New Point(0, btnOkAfterMenu.Height))
    End Sub

    Private Sub mnuOk_Click(sender As Object, e As EventArgs) Handles mnuOk.Click
        sbMemberAfterWork(0)
    End Sub

    Private Sub mnuOkPayment_Click(sender As Object, e As EventArgs) Handles mnuOkPayment.Click
        sbMemberAfterWork(1)
    End Sub

    Private Sub munOkReserve_Click(sender As Object, e As EventArgs) Handles munOkReserve.Click
        sbMemberAfterWork(2)
    End Sub

    Private Sub mnuOkCounsel_Click(sender As Object, e As EventArgs) Handles mnuOkCounsel.Click
        sbMemberAfterWork(3)
    End Sub

    ''' <summary>
    ''' In edit mode this does nothing, so the after-work type stays 0 and the button keeps its edit
    ''' caption. Values outside 0 to 3 are stored but leave the caption unchanged.
    ''' </summary>
    Private Sub sbMemberAfterWork(ByVal intWork As Integer)
        If intMemberKey > 0 Then Exit Sub

        intOkAfterWorkType = intWork
        Select Case intWork
            Case 0
                btnOk.Text = "확인"
            Case 1
                btnOk.Text = "확인 후 판매등록"
            Case 2
                btnOk.Text = "확인 후 예약등록"
            Case 3
                btnOk.Text = "확인 후 상담등록"
        End Select


    End Sub

    Private Sub btnZipSearch_Click(sender As Object, e As EventArgs) Handles btnZipSearch.Click
        ' The address search form is modal, and both fields are overwritten only when it returns
        ' OK.
        Dim frmNew As frmZipApi = New frmZipApi(Me.Icon)
        If frmNew.ShowDialog = DialogResult.OK Then
            txtMemberZip.Text = frmNew.strZip
            txtMemberAddr.Text = frmNew.strAddress
        End If
    End Sub

    ''' <summary>
    ''' The count procedure is searched by name here and by mobile number in the next handler.
    ''' </summary>
    Private Sub btnDupliCheckName_Click(sender As Object, e As EventArgs) Handles btnDupliCheckName.Click
        If txtMemberName.Text.Length = 0 Then
            ShowMsg(CUSTOM_NAME_MEMBERNAME & "을(를) 입력하면 중복 등록 여부를 확인할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intResult As Integer = fnGetExecProcScalar(SV_MAIN,
                                    "CS_MEMBER_SELECT_COUNT",
                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                           New SqlClient.SqlParameter("@MemberName", txtMemberName.Text))
            ' A positive count opens the duplicate list. Picking a member there switches this form
            ' to editing that member: intMemberKey is replaced and the background load refills the
            ' fields. The load is skipped if a previous one is still running.
            If intResult > 0 Then
                Try
                    Dim frmNew As New frmMemberDupliCheck(txtMemberName.Text, "")
                    If frmNew.ShowDialog = DialogResult.OK Then
                        ' From here on btnOk updates the chosen member instead of inserting a new
                        ' one.
                        intMemberKey = frmNew.fnGetMemberKey
                        UpdateInfo_MemberInfo()
                    End If

                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try

            Else
                ShowMsg("중복된 회원이 없습니다.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    Private Sub btnDupliCheckMobile_Click(sender As Object, e As EventArgs) Handles btnDupliCheckMobile.Click
        If txtMobile1.Text.Length = 0 Then
            ShowMsg(CUSTOM_NAME_MOBILE1 & "을(를) 입력하면 중복 등록 여부를 확인할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' Dashes are removed so the count compares digits only, matching how numbers are
            ' saved.
            Dim intResult As Integer = fnGetExecProcScalar(SV_MAIN,
                                    "CS_MEMBER_SELECT_COUNT",
                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                           New SqlClient.SqlParameter("@MemberMobile", txtMobile1.Text.Replace("-", "")))
            If intResult > 0 Then
                Try
                    Dim frmNew As New frmMemberDupliCheck("", txtMobile1.Text.Replace("-", ""))
                    If frmNew.ShowDialog = DialogResult.OK Then
                        intMemberKey = frmNew.fnGetMemberKey
                        UpdateInfo_MemberInfo()
                    End If
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try

            Else
                ShowMsg("중복된 회원이 없습니다.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub btnBankConfirm_Click(sender As Object, e As EventArgs) Handles btnBankConfirm.Click
        ' Key 0 is the placeholder item that fnSetComboBank adds, so no real bank is chosen.
        If cboBankName.fnGetSelectedKey = 0 Then
            ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtAccountNumber.Text.Length = 0 Then
            ShowMsg("계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim strStatus As String = ""
        Dim strResult As String = ""
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Code slot 1 of the selected bank item holds its lookup code, and an empty code means
            ' the lookup does not support that bank. Exit Sub inside Try still runs Finally, so
            ' the cursor is reset.
            Dim strBankCode As String = cboBankName.fnGetSelectedRcCode.fnCode(1)
            If strBankCode.Length = 0 Then
                ShowMsg("예금주를 조회할 수 없는 은행입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' The request hash is an MD5 of a fixed prefix, the bank code and the account number,
            ' in that order.
            Dim strEnc As String = fnGetMD5("zensatec" & strBankCode & txtAccountNumber.Text)

            ' The bank code and account number are escaped so their characters cannot break the
            ' query string.
            Dim strReqUrl As String = "http://bankcheck.example/kb/getBankingName.aspx?mnrcvBnkCd=" & Uri.EscapeDataString(strBankCode) & "&mnrcvAcno=" & Uri.EscapeDataString(txtAccountNumber.Text) & "&hash=" & strEnc
            Dim strBankResult As String = fnHttpWebReq(strReqUrl, "", "POST", "UTF-8")
            ' The reply starts with a two-character status, and the rest is the payload. "OK"
            ' followed by a name gives the status "OK" and that name. A reply shorter than two
            ' characters throws here, leaving strStatus empty, so the else branch below runs.
            strStatus = strBankResult.Substring(0, 2)
            strResult = strBankResult.Substring(2)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        If strStatus.Equals("OK") Then
            ' A blank owner box is filled with the looked-up name. A typed owner must match that
            ' name exactly.
            If txtBankOwner.Text.Length = 0 Or strResult = txtBankOwner.Text Then
                txtBankOwner.Text = strResult
                ShowMsg("예금주 확인이 완료되었습니다.", MsgBoxStyle.Information)
            Else
                ShowMsg("입력한 예금주와 계좌의 예금주가 일치하지 않습니다." & vbCrLf & "(예금주: " & strResult & ")", MsgBoxStyle.Exclamation)
            End If
        Else
            ShowMsg(strResult, MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub chkCounselTF_CheckedChanged() Handles chkCounselTF.CheckedChanged
        ' The counsel reservation date can be edited only while the counsel box is checked.
        dtpCounselReserve.Enabled = chkCounselTF.Checked
    End Sub

    Private Sub txtMobile1_GotFocus(sender As Object, e As EventArgs) Handles txtMobile1.GotFocus
        ' Focus strips the dashes that fnFormatPhoneNumber added on load, so the user edits digits
        ' only.
        txtMobile1.Text = txtMobile1.Text.Replace("-", "")
    End Sub

    Private Sub txtMobile2_GotFocus(sender As Object, e As EventArgs) Handles txtMobile2.GotFocus
        txtMobile2.Text = txtMobile2.Text.Replace("-", "")
    End Sub

    Private Sub txtTelNum_GotFocus(sender As Object, e As EventArgs) Handles txtTelNum.GotFocus
        txtTelNum.Text = txtTelNum.Text.Replace("-", "")
    End Sub

    Private Sub txtFaxNum_GotFocus(sender As Object, e As EventArgs) Handles txtFaxNum.GotFocus
        txtFaxNum.Text = txtFaxNum.Text.Replace("-", "")
    End Sub

    Private Sub chkEndTF_CheckedChanged() Handles chkEndTF.CheckedChanged
        ' The end date follows the end checkbox in the same way as the counsel date.
        dtpEndDate.Enabled = chkEndTF.Checked
    End Sub

    ''' <summary>
    ''' Turning auto numbering on locks the number box and fetches the next number from the server.
    ''' Turning it off unlocks the box and clears it. Setting Checked from the saved setting in
    ''' sbInitPermit fires this only if the value actually changes.
    ''' </summary>
    Private Sub chkAutoMemberNo_CheckedChanged() Handles chkAutoMemberNo.CheckedChanged
        txtMemberNo.Enabled = Not chkAutoMemberNo.Checked
        If chkAutoMemberNo.Checked Then
            UpdateInfo_MemberNo()
        Else
            txtMemberNo.Text = ""
        End If
    End Sub

    Private Sub rsInputMode_CheckedChanged() Handles rsInputMode.CheckedChanged
        ' FORM_LOAD_COMPLETE_TF keeps this prompt from appearing while the form is still loading.
        ' Answering Yes closes the dialog with No and saves nothing that was entered.
        If FORM_LOAD_COMPLETE_TF AndAlso rsInputMode.Checked = False Then
            If ShowMsg("간편 모드로 변경시 기존 입력한 내용은 초기화됩니다. 그래도 계속하시겠습니까?", vbQuestion Or vbYesNo) = DialogResult.Yes Then
                DialogResult = DialogResult.No
            End If
        End If
    End Sub
End Class
