' Registers a new member, or edits an existing one, through a reduced set of fields. The
' constructor stores a member key and an optional phone number to prefill. Load then sets labels
' and combo lists, applies permissions, and in edit mode copies the member's row into the
' controls. That row is kept so columns this form does not show are written back unchanged. btnOk
' validates the input, saves through one procedure that inserts or updates by key, logs the work,
' sends push notices for a new member and closes with OK. The duplicate-check buttons and the
' detail-mode switch close the form with DialogResult.No instead, and the caller reads the key,
' name and chosen follow-up work through the getter functions.
Imports RiverControl
Imports System.Data.SqlClient

<System.Runtime.InteropServices.ComVisible(True)> _
<System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public Class frmMemberAddSimple

    ''' <summary>
    ''' Zero means a new registration and any value above zero means edit mode. After a successful
    ''' insert it takes the new key, and a pick in a duplicate check replaces it with the chosen
    ''' member's key.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' When not empty, this is formatted into the mobile field at load. That happens after the
    ''' edit-mode load, so it overrides the stored mobile number.
    ''' </summary>
    Private strSeedPhone As String = ""
    ''' <summary>
    ''' The member loaded in edit mode, whose stored values are sent back for the fields this form
    ''' does not show. Nothing for a new registration.
    ''' </summary>
    Private drMember As DataRow = Nothing

    ''' <summary>
    ''' Follow-up chosen for after a new registration: 0 plain, 1 sale, 2 reservation, 3 counsel, as
    ''' set by sbMemberAfterWork. Callers read it through fnGetAfterWork.
    ''' </summary>
    Private intOkAfterWorkType As Integer = 0

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A MemberKey above 0 opens the form in edit mode for that member. SeedPhone, if given,
    ''' prefills the mobile field.
    ''' </summary>
    Public Sub New(ByVal MemberKey As Integer, Optional ByVal SeedPhone As String = "")
        MyBase.New()

        InitializeComponent()
        intMemberKey = MemberKey
        strSeedPhone = SeedPhone
    End Sub

    ''' <summary>
    ''' After OK this is the saved member's key, which is the new key for an insert. After a
    ''' duplicate-check pick it is the picked member's key.
    ''' </summary>
    Public Function fnGetMemberKey()

        Return intMemberKey

    End Function

    Public Function fnGetMemberName() As String

        Return txtMemberName.Text

    End Function

    Public Function fnGetAfterWork() As Integer

        Return intOkAfterWorkType

    End Function

    ''' <summary>
    ''' Stays False until Load has finished, so changes to rsInputMode made while initialising never
    ''' raise the detail-mode confirmation.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' sbInitPermit runs last because in edit mode it loads the member row and selects combo items
    ''' by key, which needs the combos filled first by sbInitCombo.
    ''' </summary>
    Private Sub frmMemberAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        Call sbInitCustomName()
        Call sbInitCombo()
        Call sbInitPermit()
        FORM_LOAD_COMPLETE_TF = True

    End Sub

#Region "Initail Information"
    ''' <summary>
    ''' Of the permission flags read here, the ones that act on this form are the add-member flag,
    ''' which shows and enables btnOk, and the add-info flag, which does the same for
    ''' btnOkAfterMenu. Test mode locks mobile entry. It then chooses edit or new mode from
    ''' intMemberKey.
    ''' </summary>
    Private Sub sbInitPermit()

        ' Skipped in the designer so the global settings are not read while the form is being
        ' designed.
        If (Me.DesignMode = False) Then

            Dim boolRead As Boolean = VARS.VARS_ADMIN_TF
            Dim boolUserManage = (VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False)

            Dim boolCompany As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
            Dim boolCompany2 As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF

            Dim boolLocker As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
            Dim boolLocker2 As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF

            Dim boolUsePayment As Boolean = (VARS_MENUUSE.VARS_USE_PAYMENT_TF)
            Dim boolPaymentAdd As Boolean = (VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF)
            Dim boolPaymentUse As Boolean = (VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF)
            Dim intProductRentCount As Integer = (VARS.VARS_PAYMENT_RENT_COUNT)
            Dim intProductServiceCount As Integer = (VARS.VARS_PAYMENT_SERVICE_COUNT)

            Dim boolMemo As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
            Dim boolMemoMenu As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF

            Dim boolReserve As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
            Dim boolReserveMenu As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF

            Dim boolCounsel As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
            Dim boolCounselMenu As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            Dim boolAttend As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
            Dim boolAttendMenu As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF

            Dim boolUsePoint As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
            Dim boolMenuPoint As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF
            Dim boolPoint As Boolean = (VARS_MENUUSE.VARS_USE_POINT_TF And VARS_MENUUSE.VARS_MENU_POINT_TF)

            Dim boolUseFile As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
            Dim boolMenuFile As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF
            Dim boolFile As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF

            Dim boolUseLogis As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
            Dim boolMenuLogis As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
            Dim boolLogis As Boolean = (VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF)

            Dim boolAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            Dim boolRemove As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

            Dim boolAddInfo As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOkAfterMenu.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOkAfterMenu.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            Dim boolRemoveInfo As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

            Dim boolSMS As Boolean = VARS_MENUUSE.VARS_SMS_TF
            Dim boolExcel As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
            Dim boolPrintPage As Boolean = VARS_MENUUSE.VARS_PRINT_TF
            Dim boolPrintForm As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF

            Dim boolMenuPayment As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF

            Dim boolMenuState As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF

            Dim boolMenuProduct As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF

            Dim boolStockUse As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
            Dim boolMenuStock As Boolean = VARS_MENUUSE.VARS_MENU_STOCK_TF

            Dim boolAgent As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
            Dim boolMenuAgent As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF

            Dim boolMenuAccount As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF

            Dim boolNonMember As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

            Dim boolACC As Boolean = VARS_CID.VAR_CID_OPEN
            Dim boolKakao As Boolean = (VARS.VARS_KAKAO_SENDER_KEY.Length > 0)

            If (VARS.VARS_LOGIN_TEST_MODE_TF = True) Then

                txtMobile1.Enabled = False

            End If

            ' Edit mode hides the input-mode switch and the auto-number checkbox and disables the
            ' follow-up menu button. sbMemberAfterWork also ignores calls when a key is set, so
            ' the follow-up stays 0.
            If (intMemberKey > 0) Then

                Me.Text = "회원 정보 수정"
                btnOk.Text = "정보 수정"
                rsInputMode.Visible = False
                chkAutoMemberNo.Visible = False
                btnOkAfterMenu.Enabled = False
                Call UpdateInfo_MemberInfo()

            Else

                ' Restores the last auto-number choice. When this changes the checkbox, its
                ' CheckedChanged handler fetches the next member number and locks the field.
                chkAutoMemberNo.Checked = My.Settings.CONFIG_AUTO_MEMBERNO
                If chkAutoMemberNo.Checked = True Then

                    txtMemberName.Focus()

                End If

                ' Restores the follow-up saved after the last successful registration, which also
                ' sets btnOk's caption.
                Call sbMemberAfterWork(My.Settings.CONFIG_MEMBER_AFTER_WORK)

            End If

            If (strSeedPhone.Length > 0) Then

                txtMobile1.Text = RcUserLib.fnFormatPhoneNumber(strSeedPhone)

            End If

            ' Runs while FORM_LOAD_COMPLETE_TF is still False, so resetting the switch here raises
            ' no prompt.
            rsInputMode.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Each combo is filled under a caption built from the custom field name. The group combo
    ''' starts at index 0, and the staff combo starts with the logged-in user's name, which the
    ''' edit-mode load may overwrite later.
    ''' </summary>
    Private Sub sbInitCombo()
        Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
        Call FUNC_COMBO.fnSetAutoComboAgeRange(cboAgeRange, VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE & " 선택")
        Call FUNC_COMBO.fnSetAutoComboRegReason(cboRegReason, VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON & " 선택")
        Call FUNC_COMBO.fnSetAutoComboAdverChannel(cboAdverChannel, VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL & " 선택")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", True)

        cboMemberGroup.SelectedIndex = 0
        cboUserName.Text = VARS.VARS_LOGIN_USER_NAME
    End Sub

    ''' <summary>
    ''' Only when custom names are set are the labels renamed. Long names then get a smaller font;
    ''' the member name and call name labels are renamed but never shrunk.
    ''' </summary>
    Private Sub sbInitCustomName()
        If (VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True) Then

            lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblCallName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            lblNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            lblMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            lblAgeRange.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            lblUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            lblRegReason.Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            lblAdverChannel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            lblEtc1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            lblEtc2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2

            ' Length is measured in bytes of the system default encoding. Under a double-byte code
            ' page, a 5-character name counts 10 bytes and drops to 8 pt, while a 9-letter ASCII
            ' name counts 9 and keeps the form's font.
            Dim _NameFont As New Font(Me.Font.Name, 8)
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO) > 9) Then lblMemberNo.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME) > 9) Then lblNickName.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP) > 9) Then lblMemberGroup.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE) > 9) Then lblAgeRange.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME) > 9) Then lblUserName.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON) > 9) Then lblRegReason.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL) > 9) Then lblAdverChannel.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1) > 9) Then lblMobile1.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_ETC1) > 9) Then lblEtc1.Font = _NameFont
            If (System.Text.Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_ETC2) > 9) Then lblEtc2.Font = _NameFont

        End If
    End Sub

    ''' <summary>
    ''' Asks the server for the next member number. If several rows come back, the last one wins;
    ''' with no row the field keeps its text. Errors are reported and the cursor is restored in
    ''' Finally.
    ''' </summary>
    Private Sub UpdateInfo_MemberNo()

        Try
            Me.Cursor = Cursors.WaitCursor

            'Object Data
            Dim _params(0) As SqlParameter
            _params(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_MEMBERNO", _params)

            If (dt.Rows.Count > 0) Then

                For Each rs As DataRow In dt.Rows

                    txtMemberNo.Text = rs("MemberNo").ToString

                Next

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Copies the member's row into the controls. Every row is applied in turn, so the last row
    ''' wins and is the one kept in drMember. With no row drMember stays Nothing, and a save then
    ''' treats the fields this form hides as new-member defaults.
    ''' </summary>
    Private Sub UpdateInfo_MemberInfo()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey))

            For Each rs As DataRow In dt.Rows

                drMember = rs
                txtMemberNo.Text = rs("MemberNo").ToString
                txtMemberName.Text = rs("MemberName").ToString
                txtCallName.Text = rs("CallName").ToString
                txtNickName.Text = rs("NickName").ToString
                rsGender.fnSetValue = rs("Gender").ToString
                ' The combos are positioned by their stored key values rather than by text.
                cboMemberGroup.fnSetKey("") = CStr(rs("MemberGroupKey"))
                cboAgeRange.fnSetKey("") = CStr(rs("AgeRange"))
                cboUserName.Text = rs("UserName").ToString
                cboRegReason.fnSetKey("") = CStr(rs("RegReasonKey"))
                cboAdverChannel.fnSetKey("") = CStr(rs("AdverChannelKey"))
                txtMobile1.Text = RcUserLib.fnFormatPhoneNumber(rs("Mobile1").ToString)
                txtCardNumber.Text = rs("CardNumber").ToString
                txtKioskPwd.Text = rs("KioskPwd").ToString
                txtMemberAddr.Text = rs("MemberAddr").ToString
                txtEtcInfo1.Text = rs("EtcInfo1").ToString
                txtEtcInfo2.Text = rs("EtcInfo2").ToString
                ' Consent flags come from stored bit columns and are sent back as the checkboxes'
                ' states on save.
                chkSmsTF.Checked = CBool(rs("SmsTF"))
                chkPushTF.Checked = CBool(rs("PushTF"))
                chkMarketingTF.Checked = CBool(rs("MarketingTF"))
                chkEmailTF.Checked = CBool(rs("EmailTF"))
                ' The memo is saved with bare LF line breaks, so CRs are dropped and LFs widened
                ' for the text box. For example, "a\r\nb" becomes "a\nb" and then "a\r\nb".
                txtMemberMemo.Text = rs("EtcMemo").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)

            Next

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' A field this form does not show: the loaded member's stored value in edit mode, else the
    ''' given value.
    ''' </summary>
    Private Function fnStoredValue(strColumn As String, objValue As Object) As Object

        ' drMember is set only by UpdateInfo_MemberInfo, so a new registration gets the default.
        ' For example, fnStoredValue("BirthYear", 0) gives 0.
        If (drMember Is Nothing) Then Return objValue
        ' Returns the raw cell, so a NULL stored value is sent back as DBNull rather than as the
        ' default.
        Return drMember(strColumn)

    End Function
#End Region

#Region "Control"
    ''' <summary>
    ''' Locks the panel and buttons before checking. On failure btnOk_Click unlocks them; otherwise
    ''' its Finally block does. Either a name or a mobile number is enough, so a mobile number with
    ''' no name passes. The add permission is checked again here as well as at load.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Dim boolComplete = False

        If (txtMemberName.Text.Length = 0 And txtMobile1.Text.Length = 0) Then

            Call FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & " 또는 " & VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & "을(를) 입력하여 주세요.", vbExclamation)
            txtMemberName.Focus()
            boolComplete = False

        Else
            If (VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF = False) Then

                Call FUNC_MSGBOX.ShowMsg("회원 정보를 등록할 권한이 없습니다.", vbExclamation)
                boolComplete = False

            Else

                boolComplete = True

            End If

        End If

        Return boolComplete

    End Function

    ''' <summary>
    ''' Opens the follow-up menu just below the button's lower-left corner.
    ''' </summary>
    Private Sub btnOkAfterMenu_Click(sender As Object, e As EventArgs) Handles btnOkAfterMenu.Click

        ContextMenuStrip1.Show(btnOkAfterMenu, New Point(0, btnOkAfterMenu.Height))

    End Sub

    Private Sub mnuOk_Click(sender As Object, e As EventArgs) Handles mnuOk.Click

        Call sbMemberAfterWork(0)

    End Sub

    Private Sub mnuOkPayment_Click(sender As Object, e As EventArgs) Handles mnuOkPayment.Click

        Call sbMemberAfterWork(1)

    End Sub

    Private Sub munOkReserve_Click(sender As Object, e As EventArgs) Handles munOkReserve.Click

        Call sbMemberAfterWork(2)

    End Sub

    Private Sub mnuOkCounsel_Click(sender As Object, e As EventArgs) Handles mnuOkCounsel.Click

        Call sbMemberAfterWork(3)

    End Sub

    ''' <summary>
    ''' Has an effect only in new mode. A value outside 0–3, such as a stale setting, is still
    ''' stored but leaves the caption as it was.
    ''' </summary>
    Private Sub sbMemberAfterWork(intWork As Integer)

        If (intMemberKey <= 0) Then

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

        End If

    End Sub

    ''' <summary>
    ''' The flow is validate, then fill any empty combo selections, then one insert-or-update call.
    ''' Branching on its result leads to logging, notices and closing with OK.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If (fnFormValidCheck() = False) Then

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub

        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Each combo gets a selection before its value is read. An unselected combo is set to
            ' index 0, and an empty one is refilled.
            If (cboMemberGroup.Items.Count > 0) Then

                If (cboMemberGroup.SelectedIndex = -1) Then

                    cboMemberGroup.SelectedIndex = 0

                End If

            Else

                Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")

            End If

            If (cboUserName.Items.Count > 0) Then

                If (cboUserName.SelectedIndex = -1) Then

                    cboUserName.SelectedIndex = 0

                End If

            Else

                Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", True)

            End If

            If (cboAgeRange.Items.Count > 0) Then

                If (cboAgeRange.SelectedIndex = -1) Then

                    cboAgeRange.SelectedIndex = 0

                End If

            Else

                Call FUNC_COMBO.fnSetAutoComboAgeRange(cboAgeRange, VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE & " 선택")

            End If

            ' Holds the procedure's result code, described below.
            Dim intMemberKeyNew As Integer = 0

            ' The same procedure inserts when @MemberKey is 0 and updates when it is above 0. It
            ' returns a key above 0 on success and -3 when the member limit is reached. Any other
            ' value is reported as a general error. Fields this simple form does not show are sent
            ' as empty strings, zeros or Now for a new member, and as stored for a loaded one.
            intMemberKeyNew = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@MemberKey", intMemberKey),
                                      New SqlParameter("@MemberGroupKey", CInt(RcCode.fnGetComboValue(cboMemberGroup, "0"))),
                                      New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserName)),
                                      New SqlParameter("@MemberNo", txtMemberNo.Text),
                                      New SqlParameter("@MemberName", txtMemberName.Text),
                                      New SqlParameter("@CallName", txtCallName.Text),
                                      New SqlParameter("@NickName", txtNickName.Text),
                                      New SqlParameter("@Gender", rsGender.fnGetValue),
                                      New SqlParameter("@AgeRange", CInt(RcCode.fnGetComboValue(cboAgeRange, "0"))),
                                      New SqlParameter("@Mobile1", txtMobile1.Text.Replace("-", "")),
                                      New SqlParameter("@Mobile2", fnStoredValue("Mobile2", "")),
                                      New SqlParameter("@TelNum", fnStoredValue("TelNum", "")),
                                      New SqlParameter("@FaxNum", fnStoredValue("FaxNum", "")),
                                      New SqlParameter("@TelMemo", fnStoredValue("TelMemo", "")),
                                      New SqlParameter("@CardNumber", txtCardNumber.Text),
                                      New SqlParameter("@KioskPwd", txtKioskPwd.Text),
                                      New SqlParameter("@PostRevDiv", True),
                                      New SqlParameter("@MemberAddr", txtMemberAddr.Text),
                                      New SqlParameter("@MemberZip", fnStoredValue("MemberZip", "")),
                                      New SqlParameter("@Email", fnStoredValue("Email", "")),
                                      New SqlParameter("@Homepage", fnStoredValue("Homepage", "")),
                                      New SqlParameter("@RegReasonKey", CInt(RcCode.fnGetComboValue(cboRegReason, "0"))),
                                      New SqlParameter("@AdverChannelKey", CInt(RcCode.fnGetComboValue(cboAdverChannel, "0"))),
                                      New SqlParameter("@BirthYear", fnStoredValue("BirthYear", 0)),
                                      New SqlParameter("@BirthMonth", fnStoredValue("BirthMonth", 0)),
                                      New SqlParameter("@BirthDay", fnStoredValue("BirthDay", 0)),
                                      New SqlParameter("@WeddingYear", fnStoredValue("WeddingYear", 0)),
                                      New SqlParameter("@WeddingMonth", fnStoredValue("WeddingMonth", 0)),
                                      New SqlParameter("@WeddingDay", fnStoredValue("WeddingDay", 0)),
                                      New SqlParameter("@AnniName", ""),
                                      New SqlParameter("@AnniYear", 0),
                                      New SqlParameter("@AnniMonth", 0),
                                      New SqlParameter("@AnniDay", 0),
                                      New SqlParameter("@CounselTF", fnStoredValue("CounselTF", False)),
                                      New SqlParameter("@CounselReserve", fnStoredValue("CounselReserve", Now)),
                                      New SqlParameter("@CarName", fnStoredValue("CarName", "")),
                                      New SqlParameter("@CarNumber", fnStoredValue("CarNumber", "")),
                                      New SqlParameter("@RegDate", fnStoredValue("RegDate", Now)),
                                      New SqlParameter("@EndTF", fnStoredValue("EndTF", False)),
                                      New SqlParameter("@EndDate", fnStoredValue("EndDate", Now)),
                                      New SqlParameter("@EtcInfo1", txtEtcInfo1.Text),
                                      New SqlParameter("@EtcInfo2", txtEtcInfo2.Text),
                                      New SqlParameter("@SmsTF", chkSmsTF.Checked),
                                      New SqlParameter("@PushTF", chkPushTF.Checked),
                                      New SqlParameter("@MarketingTF", chkMarketingTF.Checked),
                                      New SqlParameter("@EmailTF", chkEmailTF.Checked),
                                      New SqlParameter("@EtcMemo", txtMemberMemo.Text.Replace(vbNewLine, vbLf)))

            If (intMemberKeyNew > 0) Then

                ' The company and bank-info rows are written with blank values after an insert
                ' only. Their return values are not checked.
                If (intMemberKey = 0) Then
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_COMPANY_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@MemberKey", intMemberKeyNew),
                                      New SqlParameter("@JobName", ""),
                                      New SqlParameter("@CompanyTitle", ""),
                                      New SqlParameter("@JobPart", ""),
                                      New SqlParameter("@JobPosition", ""),
                                      New SqlParameter("@TelNum", ""),
                                      New SqlParameter("@FaxNum", ""),
                                      New SqlParameter("@CompanyAddr", ""))

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_BANKINFO_INSERT",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@MemberKey", intMemberKeyNew),
                                      New SqlParameter("@BankName", ""),
                                      New SqlParameter("@BankNickname", ""),
                                      New SqlParameter("@AccountNumber", ""),
                                      New SqlParameter("@BankOwner", ""))
                End If

                ' A zero key before the save means this was an insert. The new key is kept so
                ' fnGetMemberKey returns it and any further save from this instance updates the
                ' same row. The follow-up choice is remembered only here, so edits never change
                ' it.
                If (intMemberKey = 0) Then

                    intMemberKey = intMemberKeyNew
                    My.Settings.CONFIG_MEMBER_AFTER_WORK = intOkAfterWorkType

                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원 등록 (심플모드)", intMemberKey)

                    Call FUNC_MSGBOX.ShowMsg("회원 등록이 완료되었습니다.", vbInformation)

                    ' Test mode skips the push notices.
                    If (VARS.VARS_LOGIN_TEST_MODE_TF = False) Then

                        ' Builds the notice as name and gender, plus the age range when one is
                        ' chosen. For example, age value 30 appends ", 30대)", and value 0 appends
                        ' only ")".
                        Dim strMsg As String = txtMemberName.Text & "(" & rsGender.fnGetText
                        Dim strRegId As String = ""

                        ' The staff member's device id comes from the selected staff item's
                        ' "GcmRegId" code, when that code exists.
                        If (cboUserName.SelectedIndex > -1) Then

                            If (RcCode.fnCtype(cboUserName.SelectedItem).fnCodeExists("GcmRegId")) Then

                                strRegId = RcCode.fnCtype(cboUserName.SelectedItem).fnCode("GcmRegId").ToString

                            End If

                        End If

                        If (CInt(RcCode.fnGetComboValue(cboAgeRange, "0")) = 0) Then

                            strMsg = strMsg & ")"

                        Else

                            strMsg = strMsg & ", " & CInt(RcCode.fnGetComboValue(cboAgeRange, "0")) & "대)"

                        End If

                        strMsg = strMsg & "님이 새로운 회원으로 등록되었습니다."

                        Try
                            ' Any failure while sending is caught and dropped, so a failed notice
                            ' never undoes or blocks the completed registration.
                            Dim rcFcm As New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)

                            ' PUSH_NEWMEM_TF chooses the recipients: 1 sends to the admin only, 2
                            ' to the staff member only, 3 to both, and any other value sends
                            ' nothing.
                            If (VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWMEM_TF = 1 Or VARS_AUTOSMS.PUSH_NEWMEM_TF = 3)) Then

                                rcFcm.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "회원 등록", strMsg)

                            End If

                            ' Under setting 3 the staff notice is skipped when that staff member's
                            ' registration id equals the admin's, so the same device is not
                            ' notified twice.
                            If (strRegId.Length > 0 And (VARS.VARS_LOGIN_USER_REGID_ADMIN <> strRegId Or VARS_AUTOSMS.PUSH_NEWMEM_TF = 2) And (VARS_AUTOSMS.PUSH_NEWMEM_TF = 2 Or VARS_AUTOSMS.PUSH_NEWMEM_TF = 3)) Then

                                ' Under setting 2 the staff member is notified even when the id
                                ' matches the admin's, because the admin was not sent anything.
                                rcFcm.SendNotify(strRegId, "회원 등록", strMsg)

                            End If

                        Catch ex As Exception

                        End Try

                    End If

                Else

                    ' An update logs the change and confirms it; no notices are sent.
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원 정보 수정", intMemberKey)

                    Call FUNC_MSGBOX.ShowMsg("회원 정보 수정이 완료되었습니다.", vbInformation)

                End If

                ' Saved on every successful save, together with the follow-up choice set above.
                My.Settings.CONFIG_AUTO_MEMBERNO = chkAutoMemberNo.Checked
                My.Settings.Save()

                ' Closes the modal form; the caller reads the result through the getters. The -3
                ' and error branches set no result, so the form stays open for another try.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf (intMemberKeyNew = -3) Then

                ' -3 is the procedure's code for reaching the member limit.
                Call FUNC_MSGBOX.ShowMsg("등록 가능한 회원수를 초과하였습니다.", vbExclamation)

            Else

                ' Any other non-positive result, including 0, gets this general error.
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, so the controls locked by fnFormValidCheck are unlocked after
            ' success, failure or an exception.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Counts members with the typed name. If any exist, the duplicate list opens; picking one
    ''' hands its key to the caller and closes this form with No. Cancelling the list keeps this
    ''' form open, and a count of 0 only shows a message.
    ''' </summary>
    Private Sub btnDupliCheckName_Click(sender As Object, e As EventArgs) Handles btnDupliCheckName.Click

        If txtMemberName.Text.Length = 0 Then

            Call FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & "을(를) 입력하면 중복 등록 여부를 확인할 수 있습니다.", vbExclamation)
            Exit Sub

        Else

            Try

                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_COUNT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberName", txtMemberName.Text))) > 0 Then

                    Try

                        Dim fChild As New frmMemberDupliCheck(txtMemberName.Text, "")
                        Dim DialogResult As DialogResult = fChild.ShowDialog

                        If DialogResult = Windows.Forms.DialogResult.OK Then

                            intMemberKey = fChild.fnGetMemberKey
                            ' No, rather than OK, tells the caller that an existing member was
                            ' picked and nothing was saved here.
                            Me.DialogResult = Windows.Forms.DialogResult.No

                        Else

                            Exit Sub

                        End If
                    Catch ex As Exception
                        Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                    End Try

                Else

                    Call FUNC_MSGBOX.ShowMsg("중복된 회원이 없습니다.", vbInformation)
                    Exit Sub

                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the name check, keyed on the mobile number. Dashes are stripped for both the
    ''' count and the list, so "010-1-2" is looked up as "01012".
    ''' </summary>
    Private Sub btnDupliCheckMobile_Click(sender As Object, e As EventArgs) Handles btnDupliCheckMobile.Click

        If txtMobile1.Text.Length = 0 Then

            Call FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & "을(를) 입력하면 중복 등록 여부를 확인할 수 있습니다.", vbExclamation)
            Exit Sub

        Else

            Try

                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_COUNT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberMobile", txtMobile1.Text.Replace("-", "")))) > 0 Then

                    Try

                        Dim fChild As New frmMemberDupliCheck("", txtMobile1.Text.Replace("-", ""))
                        Dim DialogResult As DialogResult = fChild.ShowDialog

                        If DialogResult = Windows.Forms.DialogResult.OK Then

                            intMemberKey = fChild.fnGetMemberKey
                            Me.DialogResult = Windows.Forms.DialogResult.No

                        Else

                            Exit Sub

                        End If
                    Catch ex As Exception
                        Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                    End Try

                Else

                    Call FUNC_MSGBOX.ShowMsg("중복된 회원이 없습니다.", vbInformation)
                    Exit Sub

                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Dashes are removed while the field is being edited. Formatting is applied only at load and
    ''' prefill, and the save strips dashes anyway.
    ''' </summary>
    Private Sub txtMobile1_GotFocus(sender As Object, e As EventArgs) Handles txtMobile1.GotFocus

        txtMobile1.Text = txtMobile1.Text.Replace("-", "")

    End Sub

    ''' <summary>
    ''' While auto-numbering is on, the number field is locked and filled from the server. Turning
    ''' it off clears the field so no fetched number is left behind.
    ''' </summary>
    Private Sub chkAutoMemberNo_CheckedChanged() Handles chkAutoMemberNo.CheckedChanged

        txtMemberNo.Enabled = Not chkAutoMemberNo.Checked

        If chkAutoMemberNo.Checked = True Then

            Call UpdateInfo_MemberNo()

        Else

            txtMemberNo.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Acts only after Load and only when the switch becomes checked. If the user agrees, the form
    ''' closes with No, the same result as a duplicate pick.
    ''' </summary>
    Private Sub rsInputMode_CheckedChanged() Handles rsInputMode.CheckedChanged

        If (FORM_LOAD_COMPLETE_TF = True AndAlso rsInputMode.Checked = True) Then

            If FUNC_MSGBOX.ShowMsg("상세 모드로 변경시 기존 입력한 내용은 초기화됩니다. 그래도 계속하시겠습니까?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.Yes Then

                ' intMemberKey is left as it was here, which is 0 in new mode because this switch
                ' is hidden in edit mode.
                Me.DialogResult = Windows.Forms.DialogResult.No
                Exit Sub

            End If

        End If

    End Sub

#End Region

End Class
