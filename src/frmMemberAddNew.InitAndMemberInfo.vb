' Sets up the member add/edit dialog, loads an existing member into its controls and validates
' input before saving. sbInitPermit hides or locks controls by system and permission flags. When
' intMemberKey is above 0 it switches to edit mode and starts BackgroundWorkerMemberInfo, whose
' DoWork fills the controls from CS_MEMBER_SELECT_DETAIL. The load selects combo entries by key,
' so the combos must already be filled by sbInitCombo. Raw values such as strMemberName,
' strMobile1, strMobile2, blnEndTF and dtEndDate are kept in form fields beside the possibly
' masked or formatted text shown. fnFormValidCheck runs its checks in order and stops at the first
' failure.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmMemberAddNew
    Inherits frm00ShowDialog

#Region "폼 설정 및 초기화"

    Private Sub sbInitPermit()

        If Me.DesignMode = False Then

            If VARS_MENUUSE.VARS_USE_COMPANY_TF = False Then
                '사용하지 않는 시스템은 항목 안보이게 처리..
                pnlCompanyInfo.Visible = False
                ' With the company panel hidden, the form keeps its width and shrinks to a fixed
                ' height of 615.
                Me.Size = New Size(Me.Size.Width, 615)
            End If

            ' Uses Or, so the point label and box are hidden when either the point system or the
            ' point menu flag is off.
            If VARS_MENUUSE.VARS_USE_POINT_TF = False Or VARS_MENUUSE.VARS_MENU_POINT_TF = False Then
                '포인트 사용시스템 사용자는 포인트 관련 메뉴 권한 체크....
                lblMemberPoint.Visible = False
                txtMemberPoint.Visible = False
            End If

            '추가 권한이 없으면 저장후 닫기 만 가능하도록 수정..
            btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            ' The plain OK button is both enabled and shown only with the member-add permission,
            ' and the after-menu button only with the info-add permission.
            btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF

            btnOkAfterMenu.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOkAfterMenu.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

            '문자랑 전화번호가 다름 한번의 실수로 수천건의 피해가 생길수 있다.
            If VARS.VARS_LOGIN_TEST_MODE_TF Then
                '테스트모드 사용시 전화번호/이메일 수정 불가..
                txtMobile1.Enabled = False
                ' In test mode every phone, fax and email box is locked, including the company
                ' ones, so test runs can't change contact data.
                txtTelNum.Enabled = False
                txtMobile2.Enabled = False
                txtFaxNum.Enabled = False
                txtEmail.Enabled = False
                txtCompanyTel.Enabled = False
                txtCompanyFax.Enabled = False
            End If


            ' A positive member key means edit mode: the title and button change, the input mode
            ' selector is hidden and the after-menu button is disabled whatever the permission.
            If intMemberKey > 0 Then
                Me.Text = "회원 정보 수정"
                btnOk.Text = "정보 수정"
                rsInputMode.Visible = False
                btnOkAfterMenu.Enabled = False
                ' Queues the load without waiting for it; see DoWork for when it actually runs.
                UpdateInfo_MemberInfo()
            Else
                ' New member: auto numbering comes from saved settings, and focus goes straight to
                ' the name because the number needs no typing.
                chkAutoMemberNo.Checked = My.Settings.CONFIG_AUTO_MEMBERNO
                If chkAutoMemberNo.Checked Then '자동채번 사용이면...
                    txtMemberName.Focus()
                End If
                sbMemberAfterWork(My.Settings.CONFIG_MEMBER_AFTER_WORK)
            End If
            ' In edit mode the load is marshalled back to this UI thread and can only run after
            ' this method returns, so a loaded Mobile1 later replaces this seed number.
            If strSeedPhone.Length > 0 Then
                txtMobile1.Text = RcUserLib.fnFormatPhoneNumber(strSeedPhone)
            End If
        End If
    End Sub

    Private Sub sbInitCombo()
        ' Any failure while filling the combos is reported through fnErrorReport and not thrown,
        ' so the form still opens.
        Try
            ' Each combo's prompt text is the custom field name followed by "선택", so it follows
            ' the relabeling done in sbInitCustomName.
            fnSetAutoComboGroup(cboMemberGroup, CUSTOM_NAME_MEMBERGROUP & " 선택")
            fnSetAutoComboAgeRange(cboAgeRange, CUSTOM_NAME_AGERANGE & " 선택")
            fnSetAutoComboRegReason(cboRegReason, CUSTOM_NAME_REGREASON & " 선택")
            fnSetAutoComboAdverChannel(cboAdverChannel, CUSTOM_NAME_ADVERCHANNEL & " 선택")
            fnSetAutoComboLoginUserName(cboUserName, CUSTOM_NAME_USERNAME & " 선택", True)

            cboMemberGroup.SelectedIndex = 0
            ' Preselects the logged-in user as the handling user. In edit mode the load later
            ' overwrites this with the stored user.
            cboUserName.Text = (VARS.VARS_LOGIN_USER_NAME)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbInitCustomName()
        ' Nothing changes unless custom names are turned on, so the designer's default label texts
        ' stay.
        If CUSTOM_NAME_SET_TF Then

            lblMemberNo.Text = CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = CUSTOM_NAME_MEMBERNAME
            lblCallName.Text = CUSTOM_NAME_CALLNAME
            lblNickName.Text = CUSTOM_NAME_NICKNAME
            lblMemberGroup.Text = CUSTOM_NAME_MEMBERGROUP
            lblAgeRange.Text = CUSTOM_NAME_AGERANGE
            lblUserName.Text = CUSTOM_NAME_USERNAME
            lblRegReason.Text = CUSTOM_NAME_REGREASON
            lblAdverChannel.Text = CUSTOM_NAME_ADVERCHANNEL
            lblMobile1.Text = CUSTOM_NAME_MOBILE1
            lblMobile2.Text = CUSTOM_NAME_MOBILE2
            lblTel.Text = CUSTOM_NAME_TELNUM
            lblFax.Text = CUSTOM_NAME_FAXNUM
            lblTelMemo.Text = CUSTOM_NAME_TELMEMO
            lblCarName.Text = CUSTOM_NAME_CARNAME
            lblCarNumber.Text = CUSTOM_NAME_CARNUMBER
            lblBirth.Text = CUSTOM_NAME_BIRTH
            lblWedding.Text = CUSTOM_NAME_WEDDING
            lblMemberPoint.Text = CUSTOM_NAME_MEMBERPOINT
            lblEtc1.Text = CUSTOM_NAME_ETC1
            lblEtc2.Text = CUSTOM_NAME_ETC2

            ' One shared font, the form's font family at size 8, is given to each label whose
            ' custom name is too long.
            Dim newFont As New Font(Me.Font.Name, 8)

            ' Length is counted in bytes of the default encoding, not characters. With a code page
            ' storing each Hangul syllable in 2 bytes, a five-syllable name counts 10 bytes and
            ' gets the smaller font, while a four-syllable name (8 bytes) keeps the normal one.
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_MEMBERNO) > 9 Then lblMemberNo.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_NICKNAME) > 9 Then lblNickName.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_MEMBERGROUP) > 9 Then lblMemberGroup.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_AGERANGE) > 9 Then lblAgeRange.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_USERNAME) > 9 Then lblUserName.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_REGREASON) > 9 Then lblRegReason.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_ADVERCHANNEL) > 9 Then lblAdverChannel.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_MOBILE1) > 9 Then lblMobile1.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_MOBILE2) > 9 Then lblMobile2.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_TELNUM) > 9 Then lblTel.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_FAXNUM) > 9 Then lblFax.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_TELMEMO) > 9 Then lblTelMemo.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_CARNAME) > 9 Then lblCarName.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_BIRTH) > 9 Then lblBirth.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_WEDDING) > 9 Then lblWedding.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_MEMBERPOINT) > 9 Then lblMemberPoint.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_ETC1) > 9 Then lblEtc1.Font = newFont
            If System.Text.Encoding.Default.GetByteCount(CUSTOM_NAME_ETC2) > 9 Then lblEtc2.Font = newFont
        End If
    End Sub

#End Region
#Region "회원 정보 읽어오기"
    Private Sub UpdateInfo_MemberInfo()
        ' RunWorkerAsync throws if the worker is still running, so a second request while a load
        ' is in progress is skipped.
        If Not BackgroundWorkerMemberInfo.IsBusy Then
            BackgroundWorkerMemberInfo.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerMemberInfo.DoWork

        ' The load reads and writes form controls, so it runs on the thread that owns the form.
        If Me.InvokeRequired Then
            ' Invoke blocks the worker thread until the whole load below has run on the UI thread,
            ' then Return stops the worker-thread call from running it again.
            Me.Invoke(New Action(Of Object, System.ComponentModel.DoWorkEventArgs)(AddressOf BackgroundWorker1_DoWork), sender, e)
            Return
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' VB array bounds are inclusive, so objParam(1) holds two parameters: the login user
            ' key and the member key.
            Dim objParam(1) As SqlParameter
            objParam(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) '로그인유저키
            objParam(1) = New SqlParameter("@MemberKey", intMemberKey) '고객 키

            ' The result is kept in the form field dtMember. If the procedure returns several
            ' rows, each row overwrites the same controls and the last one wins.
            dtMember = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", objParam)

            If dtMember.Rows.Count > 0 Then
                For Each dr As DataRow In dtMember.Rows
                    txtMemberNo.Text = dr("MemberNo").ToString
                    ' Once the member already has a number, the auto-number option is hidden
                    ' because there is nothing to generate.
                    If txtMemberNo.Text.Length > 0 Then chkAutoMemberNo.Visible = False
                    ' The raw name is kept in strMemberName, while the box shows whatever
                    ' fnGetName returns for this member key and name.
                    strMemberName = CStr(dr("MemberName"))
                    txtMemberName.Text = fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName")))
                    ' With name masking on, a non-empty name box is locked so the displayed text
                    ' can't be edited.
                    If VARS_MENUUSE.VARS_NAME_MASK_TF > 0 And txtMemberName.Text.Length > 0 Then
                        txtMemberName.Enabled = False
                    End If
                    rsGender.fnSetValue = dr("Gender").ToString

                    txtCallName.Text = dr("CallName").ToString
                    txtNickName.Text = dr("NickName").ToString

                    ' fnSetKey selects by stored key. An index of -1 means no entry matched, so
                    ' selection falls back to the first entry.
                    cboMemberGroup.fnSetKey("") = CStr(dr("MemberGroupKey"))
                    If cboMemberGroup.SelectedIndex = -1 Then cboMemberGroup.SelectedIndex = 0

                    ' A year or day of 0 means not set and leaves the box empty, while the month
                    ' combo is always set by key, including 0.
                    If CInt(dr("BirthYear")) > 0 Then txtBirthYear.SetMoneyValue = CStr(CInt(dr("BirthYear")))
                    cboBirthMonth.fnSetKey("") = CStr(CInt(dr("BirthMonth")))
                    If CInt(dr("BirthDay")) > 0 Then txtBirthDay.SetMoneyValue = CStr(CInt(dr("BirthDay")))
                    chkLunarTF.Checked = CBool(dr("LunarTF"))

                    cboAgeRange.fnSetKey("") = CStr(dr("AgeRange"))
                    If cboAgeRange.SelectedIndex = -1 Then cboAgeRange.SelectedIndex = 0


                    ' An empty stored user selects the first entry; otherwise the name is matched
                    ' by text.
                    If (dr("UserName").ToString.Length = 0) Then
                        cboUserName.SelectedIndex = 0
                    Else
                        cboUserName.Text = dr("UserName").ToString
                    End If
                    ' Only when a real user (index above 0) is assigned, staff without the
                    ' member-user permission can't reassign it.
                    If cboUserName.SelectedIndex > 0 Then
                        If VARS_MENUUSE.VARS_PERMIT_MEMBER_USER_TF = False Then
                            cboUserName.Enabled = False
                        End If
                    End If
                    cboRegReason.fnSetKey("") = CStr(dr("RegReasonKey"))

                    cboAdverChannel.fnSetKey("") = CStr(dr("AdverChannelKey"))

                    ' Raw numbers go into strMobile1/strMobile2, and the boxes show them formatted
                    ' and, when the mask flag is on, masked.
                    strMobile1 = CStr(dr("Mobile1"))
                    strMobile2 = CStr(dr("Mobile2"))
                    txtMobile1.Text = RcUserLib.fnFormatPhoneNumber(strMobile1, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    txtMobile2.Text = RcUserLib.fnFormatPhoneNumber(strMobile2, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    ' Masked non-empty mobile boxes are locked so masked text is never edited in
                    ' place of the real number.
                    If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                        If strMobile1.Length > 0 Then txtMobile1.Enabled = False
                        If strMobile2.Length > 0 Then txtMobile2.Enabled = False
                    End If

                    txtTelNum.Text = RcUserLib.fnFormatPhoneNumber(dr("TelNum").ToString)
                    txtFaxNum.Text = RcUserLib.fnFormatPhoneNumber(dr("FaxNum").ToString)
                    txtTelMemo.Text = dr("TelMemo").ToString

                    txtEmail.Text = dr("Email").ToString
                    txtHomepage.Text = dr("Homepage").ToString

                    If CInt(dr("WeddingYear")) > 0 Then txtWeddingYear.SetMoneyValue = CStr(CInt(dr("WeddingYear")))
                    cboWeddingMonth.fnSetKey("") = CStr(CInt(dr("WeddingMonth")))
                    If CInt(dr("WeddingDay")) > 0 Then txtWeddingDay.SetMoneyValue = CStr(CInt(dr("WeddingDay")))

                    ' Points are shown but read-only in edit mode.
                    txtMemberPoint.SetMoneyValue = CStr(dr("MemberPoint"))
                    txtMemberPoint.ReadOnly = True

                    txtCardNumber.Text = dr("CardNumber").ToString
                    txtKioskPwd.Text = dr("KioskPwd").ToString
                    txtEtcInfo1.Text = dr("EtcInfo1").ToString
                    txtEtcInfo2.Text = dr("EtcInfo2").ToString
                    dtpRegDate.Value = CDate(dr("RegDate"))

                    ' The stored end flag and date are kept in fields besides being shown in the
                    ' check box and date picker.
                    blnEndTF = CBool(dr("EndTF"))
                    dtEndDate = CDate(dr("EndDate"))
                    chkEndTF.Checked = blnEndTF
                    dtpEndDate.Value = dtEndDate

                    chkCounselTF.Checked = CBool(dr("CounselTF"))
                    dtpCounselReserve.Value = CDate(dr("CounselReserve"))

                    txtCarName.Text = dr("CarName").ToString
                    txtCarNumber.Text = dr("CarNumber").ToString
                    txtMemberAddr.Text = dr("MemberAddr").ToString
                    txtMemberZip.Text = dr("MemberZip").ToString

                    RcCode.fnSetComboValue(cboBankName, dr("BankName").ToString, "")
                    txtBankNickname.Text = dr("BankNickname").ToString

                    txtAccountNumber.Text = dr("AccountNumber").ToString
                    txtBankOwner.Text = dr("BankOwner").ToString

                    ' Line breaks are normalised by dropping every CR and turning each LF into
                    ' CRLF, so "a" CR LF "b" and "a" LF "b" both become "a" CRLF "b", the form a
                    ' multiline TextBox shows as a new line.
                    txtMemberMemo.Text = dr("EtcMemo").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)

                    chkSmsTF.Checked = CBool(dr("SmsTF"))
                    chkPushTF.Checked = CBool(dr("PushTF"))
                    chkEmailTF.Checked = CBool(dr("EmailTF"))

                    chkMarketingTF.Checked = CBool(dr("MarketingTF"))
                    chkMarketingPushTF.Checked = CBool(dr("MarketingPushTF"))
                    chkMarketingEmailTF.Checked = CBool(dr("MarketingEmailTF"))
                    chkMarketingFaxTF.Checked = CBool(dr("MarketingFaxTF"))

                    txtJobName.Text = dr("JobName").ToString
                    txtCompanyTitle.Text = dr("CompanyTitle").ToString
                    txtCompanyNum.Text = dr("CompanyNum").ToString
                    txtCompanyOwner.Text = dr("CompanyOwner").ToString
                    txtMajorTask.Text = dr("MajorTask").ToString
                    txtJobPart.Text = dr("JobPart").ToString
                    txtJobPosition.Text = dr("JobPosition").ToString
                    txtCompanyTel.Text = dr("CompanyTel").ToString
                    txtCompanyFax.Text = dr("CompanyFax").ToString
                    txtCompanyAddr.Text = dr("CompanyAddr").ToString

                Next

            End If

        Catch ex As Exception
            ' Errors during the load are reported, and the Finally block restores the cursor on
            ' both success and failure.
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Runs synchronously on the calling thread and fills txtMemberNo from
    ''' CS_MEMBER_SELECT_MEMBERNO for the login user key.
    ''' </summary>
    Private Sub UpdateInfo_MemberNo()
        Try
            Cursor = Cursors.WaitCursor

            Dim objParam(0) As SqlParameter
            objParam(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) '로그인유저키

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_MEMBERNO", objParam)

            ' With no rows the box keeps its current text; with several rows the last one wins.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtMemberNo.Text = dr("MemberNo").ToString
                Next

            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region
#Region "입력전 확인"
    Private Function fnFormValidCheck() As Boolean
        ' The panel and the OK and Cancel buttons are disabled before any check runs, and this
        ' function does not enable them again.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Uses And, so the check fails only when both name and Mobile1 are empty; either one alone
        ' is enough.
        If txtMemberName.Text.Length = 0 And txtMobile1.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERNAME & " 또는 " & CUSTOM_NAME_MOBILE1 & "을(를) 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtMemberName.Focus()
            Return False
        End If
        ' The add permission is checked here as well as in sbInitPermit.
        If VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF = False Then
            FUNC_MSGBOX.ShowMsg("회원 정보를 등록할 권한이 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If txtBirthYear.GetMoneyValueInt > 0 Then
            ' A year of 0 means empty and is skipped. Otherwise it must be from 1901 up to the
            ' current year plus 10, so 1900 is rejected and 1901 passes.
            If txtBirthYear.GetMoneyValueInt <= 1900 Or txtBirthYear.GetMoneyValueInt > Now.Year + 10 Then
                FUNC_MSGBOX.ShowMsg($"1900년에서 {Now.Year + 10}년까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        ' Days above 31 are rejected before the month is looked at.
        If txtBirthDay.GetMoneyValueInt > 0 Then
            If txtBirthDay.GetMoneyValueInt > 31 Then
                FUNC_MSGBOX.ShowMsg("일 항목은 31까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If


        ' Month-specific day limits run only when both a month key and a day are set. Month 1 is
        ' not listed because the 31-day cap above already covers it.
        If cboBirthMonth.fnGetSelectedKey > 0 And txtBirthDay.GetMoneyValueInt > 0 Then
            Select Case cboBirthMonth.fnGetSelectedKey

                Case 3, 5, 7, 8, 10, 12
                    'OK.... 31일 까지..

                Case 2
                    ' February allows up to 29 without checking the year, so the 29th passes for
                    ' any year.
                    If txtBirthDay.GetMoneyValueInt > 29 Then
                        FUNC_MSGBOX.ShowMsg("2월은 29일까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If

                ' For the 30-day months the message names the month, e.g. "4월은 30일까지" when day 31
                ' is entered with April.
                Case 4, 6, 9, 11
                    If txtBirthDay.GetMoneyValueInt > 30 Then
                        FUNC_MSGBOX.ShowMsg($"{cboBirthMonth.fnGetSelectedKey}월은 30일까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If

            End Select

        End If

        ' Wedding year and day follow the same range, day and month rules as the birth date.
        If txtWeddingYear.GetMoneyValueInt > 0 Then
            If txtWeddingYear.GetMoneyValueInt <= 1900 Or txtWeddingYear.GetMoneyValueInt > Now.Year + 10 Then
                FUNC_MSGBOX.ShowMsg($"1900년에서 {Now.Year + 10}년까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        If txtWeddingDay.GetMoneyValueInt > 0 Then
            If txtWeddingDay.GetMoneyValueInt > 31 Then
                FUNC_MSGBOX.ShowMsg("일 항목은 31까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        If cboWeddingMonth.fnGetSelectedKey > 0 And txtWeddingDay.GetMoneyValueInt > 0 Then
            Select Case cboWeddingMonth.fnGetSelectedKey

                Case 3, 5, 7, 8, 10, 12
                    'OK.... 31일 까지..

                Case 2
                    If txtWeddingDay.GetMoneyValueInt > 29 Then
                        FUNC_MSGBOX.ShowMsg("2월은 29일까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If

                Case 4, 6, 9, 11
                    If txtWeddingDay.GetMoneyValueInt > 30 Then
                        FUNC_MSGBOX.ShowMsg($"{cboWeddingMonth.fnGetSelectedKey}월은 30일까지 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If
            End Select

        End If

        ' Saving an expired member needs a Yes; answering No fails the check.
        If chkEndTF.Checked = True Then
            If FUNC_MSGBOX.ShowMsg("만기 회원으로 등록시 회원 상태 항목을 전체 또는 만기 회원을 선택하여야 목록에 함께 표시가 됩니다." & vbCrLf &
                                    "그래도, 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Return False
        End If


        ' Reached only when every check above passed.
        Return True
    End Function

#End Region

#Region "컨펌 창 띄우기"

#End Region

End Class
