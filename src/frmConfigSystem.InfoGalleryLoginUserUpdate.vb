' Loads the system configuration form's controls from the database and from local application
' settings, and refills its gallery and login-user lists. update_info runs a series of
' stored-procedure queries keyed by the logged-in user's key and copies each result row into
' checkboxes, text boxes and key-based combos, then applies My.Settings values. update_gallery and
' update_loginuser rebuild their ListViews from one query each and reselect the row whose key
' matches intKey. update_loginuser_modify refreshes the two login-user tables held in VARS_COMBO.
' Each method reuses the form-level dt table and reports any exception through fnErrorReport while
' the Finally block restores the cursor.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib

Partial Public Class frmConfigSystem
    Inherits frm00ShowDialog

#Region "FUNCTION"
    ''' <summary>
    ''' Each query result replaces dt, so after this method dt holds only the last result. When a
    ''' procedure returns several rows, the loop leaves the last row's values on the controls. An
    ''' exception at any step skips every later step, including the My.Settings part, and the Catch
    ''' only reports it.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the user profile row: sort order, double-click behaviour, payment UI options
            ' and names. Numeric columns pass through CInt before being set as combo keys, so a
            ' DBNull in one of them raises an exception here.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CID_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    cboDefaultSort.fnSetKey("") = art("DefaultSort")
                    cboDoubleClickPopupTF.fnSetKey("") = CInt(art("DoubleClickPopupTF"))
                    cboDoubleClickCounselTF.fnSetKey("") = CInt(art("DoubleClickCounselTF"))
                    cboPayUIType.fnSetKey("") = CInt(art("PayUIType"))
                    cboPayItemSize.fnSetKey("") = CInt(art("PayItemSize"))
                    cboUseAutoMemberOverTF.fnSetKey("") = CInt(art("UseAutoMemberOverTF"))

                    ' When the row names a main logo, the image is fetched from a path built from
                    ' the head user's key, with key Mod 10 as a folder; for key 1234 the path ends
                    ' in logo/4/1234_main.png. Without a name, the built-in resource logo is used.
                    If art("MainLogoImage").ToString.Length > 0 Then
                        pnlMainLogoPreview.BackgroundImage = fnGetUrlImage(fnFilesUrl("http://image-server.example/Service/RenriLia/") & "logo/" & VARS.VARS_LOGIN_HEADUSER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_HEADUSER_KEY & "_main.png")
                    Else
                        pnlMainLogoPreview.BackgroundImage = My.Resources.main_top_logo
                    End If

                    txtProgramName.Text = art("ProgramName").ToString
                    txtUserName.Text = art("UserName").ToString
                    rsAdminUserUseComboTF.Checked = art("AdminUserUseComboTF")
                    txtEtc1Name.Text = art("Etc1Name").ToString
                    txtEtc2Name.Text = art("Etc2Name").ToString
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_HOME_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    chkVitaHomeTF.Checked = art("VitaHomeTF")
                    chkInnoPayTF.Checked = art("InnoPayTF")
                    ' The InnoPay checkbox can be changed only when an InnoPay MID is set in
                    ' VARS_KSNET; otherwise it just shows the stored value.
                    chkInnoPayTF.Enabled = VARS_KSNET.VAR_INNOPAY_MID.Length > 0
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_SELECT_OUTRESERVE", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    chkOutReserveTF.Checked = art("OutReserveTF")
                    txtOutReserveUrl.Text = art("OutReserveUrl").ToString
                    ' Once a reservation URL has been saved it is locked: editing and the
                    ' duplicate check are disabled, and show and copy are enabled. With an empty
                    ' URL these controls keep their current state.
                    If art("OutReserveUrl").ToString.Length > 0 Then
                        txtOutReserveUrl.Enabled = False
                        btnOutReserveUrlDupliCheck.Enabled = False
                        btnOutReserveUrlShow.Enabled = True
                        btnOutReserveUrlCopy.Enabled = True
                    End If
                    txtNoticeMent.Text = art("NoticeMent").ToString
                    chkCompanyInfoTF.Checked = art("CompanyInfoTF")
                Next
            Else
                ' When the user has no reservation row, company info and online reservation start
                ' checked.
                chkCompanyInfoTF.Checked = True
                chkOutReserveTF.Checked = True
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MENUUSE_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    ' Each menu-use column maps to one checkbox, and the DataRow value is assigned
                    ' straight to Checked by implicit conversion to Boolean.
                    chkUseCompanyTF.Checked = art("UseCompanyTF")
                    chkUsePhotoTF.Checked = art("UsePhotoTF")
                    chkUseLockerTF.Checked = art("UseLockerTF")
                    chkUseTagTF.Checked = art("UseTagTF")
                    chkUseFriendTF.Checked = art("UseFriendTF")
                    chkUseUnMemberTF.Checked = art("UseUnMemberTF")
                    chkUseNorlaLioTF.Checked = art("UseNorlaLioTF")
                    chkUseMsgTF.Checked = art("UseMsgTF")
                    chkUsePaymentTF.Checked = art("UsePaymentTF")
                    chkUseMemoTF.Checked = art("UseMemoTF")
                    chkUseLogisTF.Checked = art("UseLogisTF")
                    chkUseReserveTF.Checked = art("UseReserveTF")
                    chkUseCounselTF.Checked = art("UseCounselTF")
                    chkUseAgreeTF.Checked = art("UseAgreeTF")
                    chkUseAttendTF.Checked = art("UseAttendTF")
                    chkUseFileTF.Checked = art("UseFileTF")
                    chkUseCidTF.Checked = art("UseCidTF")
                    chkUsePointTF.Checked = art("UsePointTF")
                    chkUseStockTF.Checked = art("UseStockTF")
                    chkUseAgentTF.Checked = art("UseAgentTF")
                    chkUseStaffTF.Checked = art("UseStaffTF")
                    chkUseBizTF.Checked = art("UseBizTF")
                    chkUsePlanTF.Checked = art("UsePlanTF")
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CUSTOMNAME_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    ' Custom labels for member fields. UserName from this query fills
                    ' txtUserNameCustom, which is separate from txtUserName filled by the profile
                    ' query.
                    txtMemberNo.Text = art("MemberNo").ToString
                    txtMemberName.Text = art("MemberName").ToString
                    txtCallName.Text = art("CallName").ToString
                    txtNickName.Text = art("NickName").ToString
                    txtMemberGroup.Text = art("MemberGroup").ToString
                    txtAgeRange.Text = art("AgeRange").ToString
                    txtUserNameCustom.Text = art("UserName").ToString
                    txtMobile1.Text = art("Mobile1").ToString
                    txtMobile2.Text = art("Mobile2").ToString
                    txtTel.Text = art("TelNum").ToString
                    txtFax.Text = art("FaxNum").ToString
                    txtTelMemo.Text = art("TelMemo").ToString
                    txtRegReason.Text = art("RegReason").ToString
                    txtAdverChannel.Text = art("AdverChannel").ToString
                    txtCarName.Text = art("CarName").ToString
                    txtCarNumber.Text = art("CarNumber").ToString
                    txtBirth.Text = art("Birth").ToString
                    txtWedding.Text = art("Wedding").ToString
                    txtMemberPoint.Text = art("MemberPoint").ToString
                Next
            End If


            '키오스크 > 자동결제
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KIOSK_PAYMENT_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            ' Kiosk payment screen: titles, payment table size and alignment keys, keypad hiding,
            ' background type and user file, and which member details are shown.
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    txtKioskTitle.Text = art("KioskTitle").ToString
                    txtOneLineNotice.Text = art("OneLineNotice").ToString
                    txtFooterTitle.Text = art("FooterTitle").ToString
                    cboPaymentTableSize.fnSetKey("") = CInt(art("PaymentTableSize"))
                    cboPaymentTableAlign.fnSetKey("") = CInt(art("PaymentTableAlign"))
                    chkKeypadHiddenTF.Checked = art("KeypadHiddenTF")
                    cboKioskBackType.fnSetKey("") = CInt(art("KioskBackType"))
                    txtKioskBackUserFile.Text = art("KioskBackUserFile").ToString
                    chkShowMemberNameTF.Checked = art("ShowMemberNameTF")
                    chkShowPointTF.Checked = art("ShowPointTF")
                Next
            End If

            ' From here on, values come from local application settings rather than from database
            ' rows, so they do not depend on the login user key.
            chkKioskAutoStart.Checked = My.Settings.CONFIG_KIOSK_AUTO_START_PAYMENT
            chkKioskTaskBar.Checked = My.Settings.CONFIG_KIOSK_TASKBAR_VIEW_PAYMENT
            chkKioskTopMost.Checked = My.Settings.CONFIG_KIOSK_TOPMOST_PAYMENT


            ' A login logo is loaded only when its setting holds a path, and picVitaminLogo is
            ' shown with it; otherwise both keep their current state.
            If My.Settings.CONFIG_LOGIN_LOGO_IMAGE.Length > 0 Then
                pnlLoginLogoPreview.BackgroundImage = RiverControl.RcUserLib.fnGetUrlImage(My.Settings.CONFIG_LOGIN_LOGO_IMAGE)
                picVitaminLogo.Visible = True
            End If


            rsInstallSalePopupTF.Checked = My.Settings.CONFIG_INSTALLSALE_POPUP_TF
            chkInstallSaleAutoMemberTF.Checked = My.Settings.CONFIG_INSTALLSALE_AUTOMEMBER_TF
            chkInstallSaleAutoMembershipTF.Checked = My.Settings.CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF
            cboMemberInfoViewMode.fnSetKey("") = My.Settings.CONFIG_MEMBERINFO_VIEW_MODE

            chkMainMemberListTF.Checked = My.Settings.CONFIG_MAIN_MEMBER_LIST_TF
            cboHeavyResultOption.fnSetKey("") = My.Settings.CONFIG_HEAVY_RESULT_OPTION
            cboExcelCodePage.fnSetKey("") = My.Settings.CONFIG_EXCEL_CODEPAGE

            cboConfigDuplicateRunType.fnSetKey("") = My.Settings.CONFIG_DUPLICATE_RUN_TYPE
            chkAutoStartTF.Checked = My.Settings.CONFIG_AUTO_START
            chkProgramExitConfirmTF.Checked = My.Settings.CONFIG_PROGRAM_EXIT_CONFIRM_TF


            chkMsgBoxSoundTF.Checked = My.Settings.CONFIT_MSGBOX_SOUND_TF
            chkBetaUserTF.Checked = My.Settings.CONFIG_BETA_USER_TF

            cboFastAdd.fnSetKey("") = My.Settings.CONFIG_MAIN_FAST_ADD

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvGallery from the user's gallery rows. BeginUpdate suspends drawing while the list
    ''' is cleared and refilled. EndUpdate is in Finally, so drawing resumes even when the query or
    ''' a row fails. After a failure, the list keeps the items added before the error.
    ''' </summary>
    Private Sub update_gallery()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_HOME_GALLERY_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            lvGallery.BeginUpdate()
            lvGallery.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    With lvGallery.Items.Add("", 0)
                        ' Must be False, or the ○/× subitem colours below are ignored and the
                        ' item's own style is used.
                        .UseItemStyleForSubItems = False
                        ' The whole source row is kept on the item through an RcCode in Tag.
                        .Tag = New RcCode("", art)

                        .Text = art("GalleryTitle").ToString
                        .SubItems.Add(art("GalleryFileName"))
                        ' Display column: a green ○ when DisplayTF is true, a red × otherwise.
                        If art("DisplayTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(fnFormatDate(art("RegDate")))

                        ' The row whose GalleryKey equals intKey is selected and scrolled into
                        ' view. With no match, nothing is selected, because the clear removed the
                        ' earlier selection.
                        If intKey = CInt(art("GalleryKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvGallery.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same rebuild pattern as update_gallery for lvLoginUser. Subitems are added in a
    ''' fixed order (mobile, email, admin flag, online reservation flag, memo), so each one lands in
    ''' the column at that position.
    ''' </summary>
    Private Sub update_loginuser()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            lvLoginUser.BeginUpdate()
            lvLoginUser.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each art As DataRow In dt.Rows
                    With lvLoginUser.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", art)

                        .Text = art("LoginName").ToString
                        ' The mobile number is shown in phone format, while email and memo are
                        ' added as stored.
                        .SubItems.Add(fnFormatPhoneNumber(art("LoginMobile")))
                        .SubItems.Add(art("LoginEmail"))
                        ' Admin column: a green ○ for a master login, a red × otherwise.
                        If art("MasterTF") Then '관리자권한
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        ' Online reservation column, using the same ○/× colouring.
                        If art("OutReserveTF") Then '온라인 예약가능
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(art("LoginEtcMemo"))

                        ' Selection is matched on LoginKey against the same intKey that
                        ' update_gallery compares with GalleryKey, so intKey must hold the key for
                        ' the list being rebuilt.
                        If intKey = CInt(art("LoginKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvLoginUser.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the login-user combo tables in VARS_COMBO.
    ''' </summary>
    Private Sub update_loginuser_modify()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' dtUserNameAll comes from the procedure called with only the account's user key.
            VARS_COMBO.dtUserNameAll = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT_COMBO", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            ' dtUserName comes from the same procedure called with the all-member and all-group
            ' flags and the current login user's key as extra parameters. If the previous call
            ' throws, this line is skipped and dtUserName keeps its earlier contents.
            VARS_COMBO.dtUserName = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT_COMBO", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY)})

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub
#End Region

End Class
