' Loads the logged-in user's member-app settings into this form, lets the user edit them, and
' saves them back through stored procedures. On load, update_app fills the controls from
' CS_APP_SELECT. update_permit then switches off any feature the account's menu permissions do not
' allow. When the app division changes, the selected item's capability flags decide which options
' and download buttons are usable, and the permission rules are applied again. Whether each
' feature-name textbox is editable follows both the Checked and the Enabled state of its checkbox.
' btnOk_Click validates, asks for confirmation, and sends every control value to CS_APP_INSERT.
Imports System.Data.SqlClient

Public Class frmOnlineMemberAppConfig
    Private Sub frmOnlineMemberAppConfig_Load(sender As Object, e As EventArgs) Handles Me.Load
        '용어 재정의
        sbInitCustomName()

        ' Combobox 설정
        FUNC_COMBO_APP.fnSetAutoComboAppDiv(cboAppDivKey, "회원앱 구분", False)
        ' Each join-method item pairs display text with the code ("REQ" or "COM") that is saved as
        ' @JoinMethod.
        cboJoinMethod.Items.Add(New RiverControl.RcCode("관리자 확인 후 승인", "REQ"))
        cboJoinMethod.Items.Add(New RiverControl.RcCode("휴대폰 인증 후 자동 연결", "COM"))
        ' Index 0 is the default until update_app overwrites it with the stored JoinMethod.
        cboJoinMethod.SelectedIndex = 0
        ' The download buttons stay disabled until an app division whose item carries a non-empty
        ' URL is selected.
        btnAndroidApp.Enabled = False
        btnIosApp.Enabled = False
        ' update_app must run before update_permit, so that the account's menu permissions
        ' override whatever the stored row checked or enabled.
        Call update_app()
        Call update_permit()
    End Sub

    Private Sub sbInitCustomName()
        ' Custom terms replace the default checkbox captions only when a custom name set is
        ' active; otherwise the designer captions remain.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            chkVisibleMemberNoTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chkVisibleGroupTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chkVisibleUserNameTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            ' The user-info caption reuses the custom user-name term with " 정보" appended.
            chkVisibleUserInfoTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME + " 정보"
            chkVisibleRegReasonTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            chkVisibleAdverChannelTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL
        End If
    End Sub
    ' 회원앱 설정 조회
    Private Sub update_app()
        ' The procedure is keyed only by the logged-in user. If several rows come back, the loop
        ' leaves the last row's values in the controls.
        Dim strProc As String = "CS_APP_SELECT"
        Dim params() As SqlClient.SqlParameter = New SqlClient.SqlParameter() _
                                                 {
                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                 }
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProc, params)
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    chkAppUseTF.Checked = dr("AppUseTF")
                    cboAppDivKey.fnSetKey("") = dr("AppDivKey")
                    ' Once a stored configuration is loaded, the app division is locked, so saves
                    ' keep the same division key.
                    cboAppDivKey.Enabled = False
                    cboJoinMethod.fnSetKey("") = dr("JoinMethod")
                    ' The join method can be edited only when the stored row allows app joining.
                    cboJoinMethod.Enabled = dr("AppJoinTF")
                    txtMemPopName.Text = dr("MemPopName")
                    chkVisibleMemberNoTF.Checked = dr("VisibleMemberNoTF")
                    chkVisibleGroupTF.Checked = dr("VisibleGroupTF")
                    chkVisibleUserNameTF.Checked = dr("VisibleUserNameTF")
                    chkVisibleUserInfoTF.Checked = dr("VisibleUserInfoTF")
                    chkVisibleRegReasonTF.Checked = dr("VisibleRegReasonTF")
                    chkVisibleAdverChannelTF.Checked = dr("VisibleAdverChannelTF")
                    chkVisibleMembershipTF.Checked = dr("VisibleMembershipTF")
                    chkMembershipBarCodeType.Checked = dr("MembershipBarCodeType")
                    ' A feature checkbox is shown checked only when it is both turned on and
                    ' offered by the app's menu. For example, UseAttendTF = True with MenuAttendTF
                    ' = False displays unchecked.
                    chkUseAttendTF.Checked = dr("UseAttendTF") And dr("MenuAttendTF")
                    chkUsePaymentTF.Checked = dr("UsePaymentTF") And dr("MenuPaymentTF")
                    chkUseCounselTF.Checked = dr("UseCounselTF") And dr("MenuCounselTF")
                    chkUsePointTF.Checked = dr("UsePointTF") And dr("MenuPointTF")
                    chkUseAlbumTF.Checked = dr("UseAlbumTF") And dr("MenuAlbumTF")
                    ' Reserve and customer depend on Apply flags rather than Menu flags, and their
                    ' Enabled state is not set here.
                    chkUseReserveTF.Checked = dr("UseReserveTF") And dr("ApplyReserveTF")
                    chkUseCustomerTF.Checked = dr("UseCustomerTF") And dr("ApplyCustomerTF")
                    ' Disabling these checkboxes fires EnabledChanged, which re-evaluates the
                    ' matching name textboxes through sbCheckedChanged.
                    chkUseAttendTF.Enabled = dr("MenuAttendTF")
                    chkUsePaymentTF.Enabled = dr("MenuPaymentTF")
                    chkUseCounselTF.Enabled = dr("MenuCounselTF")
                    chkUsePointTF.Enabled = dr("MenuPointTF")
                    chkUseAlbumTF.Enabled = dr("MenuAlbumTF")
                    txtNameAttend.Text = dr("NameAttend")
                    txtNamePayment.Text = dr("NamePayment")
                    txtNameCounsel.Text = dr("NameCounsel")
                    txtNamePoint.Text = dr("NamePoint")
                    txtNameAlbum.Text = dr("NameAlbum")
                Next
            End If
        Catch Ex As Exception
            ' Any failure, such as a missing column or a DBNull cast, is reported, and the
            ' controls keep whatever was assigned before it.
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ' 메뉴 권한 적용
    Private Sub update_permit()
        Try
            ' Each disallowed feature is both unchecked and disabled, so a save sends False for
            ' it. Album and customer have no permission flag here and are left as they are.
            If VARS_MENUUSE.VARS_USE_ATTEND_TF = False Then
                chkUseAttendTF.Checked = False
                chkUseAttendTF.Enabled = False
            End If
            If VARS_MENUUSE.VARS_USE_PAYMENT_TF = False Then
                chkUsePaymentTF.Checked = False
                chkUsePaymentTF.Enabled = False
            End If
            If VARS_MENUUSE.VARS_USE_COUNSEL_TF = False Then
                chkUseCounselTF.Checked = False
                chkUseCounselTF.Enabled = False
            End If
            If VARS_MENUUSE.VARS_USE_POINT_TF = False Then
                chkUsePointTF.Checked = False
                chkUsePointTF.Enabled = False
            End If
            If VARS_MENUUSE.VARS_USE_RESERVE_TF = False Then
                chkUseReserveTF.Checked = False
                chkUseReserveTF.Enabled = False
                ' Without reservation permission, the reservation configuration dialog cannot be
                ' opened either.
                btnConfigReserve.Enabled = False
            End If
        Catch Ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        End Try
    End Sub

    ' form validation
    Private Function fnFormValidCheck() As Boolean
        ' The panel and both buttons are locked before any message box appears. Every caller must
        ' re-enable them on every exit path.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False
        ' A key of 0 means no app division is selected, which blocks the save.
        If cboAppDivKey.fnGetSelectedKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원앱 구분을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        ' Answering No cancels the save. The panel is re-enabled by the caller because this
        ' function returns False.
        If FUNC_MSGBOX.ShowMsg("회원앱 설정을 변경하시겠습니까?", MsgBoxStyle.Question + vbYesNo) = DialogResult.No Then Return False
        Return True
    End Function

    ' 회원앱 설정
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' In a single-line If, every colon-separated statement belongs to the Then part. The
        ' controls are therefore unlocked here only when validation fails, because the Finally
        ' below is never reached on that path.
        If fnFormValidCheck() = False Then pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True : Exit Sub
        Dim strProc As String = "CS_APP_INSERT"
        ' Disabled checkboxes still send their Checked value, which update_permit has already
        ' forced to False for features the account does not have.
        Dim params() As SqlClient.SqlParameter = New SqlClient.SqlParameter() _
                                                 {
                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                     New SqlClient.SqlParameter("@AppUseTF", chkAppUseTF.Checked),
                                                     New SqlClient.SqlParameter("@AppDivKey", cboAppDivKey.fnGetSelectedKey()),
                                                     New SqlClient.SqlParameter("@JoinMethod", cboJoinMethod.fnGetSelectedCode()),
                                                     New SqlClient.SqlParameter("@MemPopName", txtMemPopName.Text),
                                                     New SqlClient.SqlParameter("@VisibleMemberNoTF", chkVisibleMemberNoTF.Checked),
                                                     New SqlClient.SqlParameter("@VisibleGroupTF", chkVisibleGroupTF.Checked),
                                                     New SqlClient.SqlParameter("@VisibleUserNameTF", chkVisibleUserNameTF.Checked),
                                                     New SqlClient.SqlParameter("@VisibleUserInfoTF", chkVisibleUserInfoTF.Checked),
                                                     New SqlClient.SqlParameter("@VisibleRegReasonTF", chkVisibleRegReasonTF.Checked),
                                                     New SqlClient.SqlParameter("@VisibleAdverChannelTF", chkVisibleAdverChannelTF.Checked),
                                                     New SqlClient.SqlParameter("@VisibleMembershipTF", chkVisibleMembershipTF.Checked),
                                                     New SqlClient.SqlParameter("@MembershipBarCodeType", chkMembershipBarCodeType.Checked),
                                                     New SqlClient.SqlParameter("@UseAttendTF", chkUseAttendTF.Checked),
                                                     New SqlClient.SqlParameter("@UsePaymentTF", chkUsePaymentTF.Checked),
                                                     New SqlClient.SqlParameter("@UseCounselTF", chkUseCounselTF.Checked),
                                                     New SqlClient.SqlParameter("@UsePointTF", chkUsePointTF.Checked),
                                                     New SqlClient.SqlParameter("@UseAlbumTF", chkUseAlbumTF.Checked),
                                                     New SqlClient.SqlParameter("@NameAttend", txtNameAttend.Text),
                                                     New SqlClient.SqlParameter("@NamePayment", txtNamePayment.Text),
                                                     New SqlClient.SqlParameter("@NameCounsel", txtNameCounsel.Text),
                                                     New SqlClient.SqlParameter("@NamePoint", txtNamePoint.Text),
                                                     New SqlClient.SqlParameter("@NameAlbum", txtNameAlbum.Text),
                                                     New SqlClient.SqlParameter("@UseReserveTF", chkUseReserveTF.Checked),
                                                     New SqlClient.SqlParameter("@UseCustomerTF", chkUseCustomerTF.Checked)
                                                 }
        Try
            Cursor = Cursors.WaitCursor
            ' The scalar result is converted to an integer, and any value above 0 counts as
            ' success. A null or non-numeric result throws and is reported by the Catch.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, strProc, params)) > 0 Then
                ' The work log records the save as an insert, with zero keys.
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원앱 설정", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("회원앱 설정이 완료되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the form when it was opened with ShowDialog, and
                ' tells the caller that the settings changed.
                DialogResult = DialogResult.OK
            Else
                ' A result of 0 or less leaves the form open, so the user can retry.
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch Ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        Finally
            ' The controls are unlocked whether the save succeeded, returned a failure count or
            ' threw.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    ' 안드로이드 앱 다운로드
    Private Sub btnAndroidApp_Click(sender As Object, e As EventArgs) Handles btnAndroidApp.Click
        ' The Tag holds the Android URL that cboAppDivKey_SelectedIndexChanged copied from the
        ' selected app division. An empty string opens nothing.
        If btnAndroidApp.Tag.ToString.Length > 0 Then
            RiverControl.RcUserLib.fnShowWebPage(btnAndroidApp.Tag.ToString)
        End If
    End Sub

    ' iOS 앱 다운로드
    Private Sub btnIosApp_Click(sender As Object, e As EventArgs) Handles btnIosApp.Click
        ' Works like the Android button, using the iOS URL stored in the Tag.
        If btnIosApp.Tag.ToString.Length > 0 Then
            RiverControl.RcUserLib.fnShowWebPage(btnIosApp.Tag.ToString)
        End If
    End Sub

    ' 예약 설정
    Private Sub btnConfigReserve_Click(sender As Object, e As EventArgs) Handles btnConfigReserve.Click
        Try
            ' The reservation settings open in a separate modal dialog. Nothing from it is read
            ' back into this form.
            Dim frm As New frmConfigReserve("D")
            frm.ShowDialog()
        Catch Ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        End Try
    End Sub

    Private Sub cboAppDivKey_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAppDivKey.SelectedIndexChanged
        ' An empty list has no selected item whose flags could be read.
        If cboAppDivKey.Items.Count = 0 Then Exit Sub
        Try
            ' With no division selected, every app-dependent option is disabled, and
            ' EnabledChanged greys out the matching name textboxes.
            If cboAppDivKey.fnGetSelectedKey = 0 Then
                btnAndroidApp.Enabled = False
                btnIosApp.Enabled = False
                cboJoinMethod.Enabled = False
                chkUseAttendTF.Enabled = False
                chkUsePaymentTF.Enabled = False
                chkUseCounselTF.Enabled = False
                chkUsePointTF.Enabled = False
                chkUseAlbumTF.Enabled = False
                chkUseReserveTF.Enabled = False
                chkUseCustomerTF.Enabled = False
            Else
                ' The selected item carries per-app capability fields: join permission, store
                ' URLs, Menu flags and Apply flags.
                With cboAppDivKey.fnGetSelectedRcCode
                    cboJoinMethod.Enabled = .fnCode("AppJoinTF")
                    btnAndroidApp.Tag = .fnCode("AndroidUrl")
                    ' The button is enabled only when the URL text is non-empty. For example, an
                    ' app with an Android URL but an empty iOS URL gets only the Android button.
                    If .fnCode("AndroidUrl").ToString.Length = 0 Then
                        btnAndroidApp.Enabled = False
                    Else
                        btnAndroidApp.Enabled = True
                    End If

                    btnIosApp.Tag = .fnCode("iOSUrl")
                    If .fnCode("iOSUrl").ToString.Length = 0 Then
                        btnIosApp.Enabled = False
                    Else
                        btnIosApp.Enabled = True
                    End If

                    ' These Enabled values come from the app's capabilities alone, so
                    ' update_permit must follow them.
                    chkUseAttendTF.Enabled = .fnCode("MenuAttendTF")
                    chkUsePaymentTF.Enabled = .fnCode("MenuPaymentTF")
                    chkUseCounselTF.Enabled = .fnCode("MenuCounselTF")
                    chkUsePointTF.Enabled = .fnCode("MenuPointTF")
                    chkUseAlbumTF.Enabled = .fnCode("MenuAlbumTF")
                    chkUseReserveTF.Enabled = .fnCode("ApplyReserveTF")
                    chkUseCustomerTF.Enabled = .fnCode("ApplyCustomerTF")
                End With
                ' Permissions are applied again because the block above can re-enable a checkbox
                ' the account is not allowed to use.
                Call update_permit()
            End If
        Catch Ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each feature checkbox, whether its Checked or its Enabled state changes, recomputes all five
    ''' name textboxes through the shared sbCheckedChanged.
    ''' </summary>
    Private Sub chkUseAttendTF_CheckedChanged() Handles chkUseAttendTF.CheckedChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUsePaymentTF_CheckedChanged() Handles chkUsePaymentTF.CheckedChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUseCounselTF_CheckedChanged() Handles chkUseCounselTF.CheckedChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUsePointTF_CheckedChanged() Handles chkUsePointTF.CheckedChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUseAlbumTF_CheckedChanged() Handles chkUseAlbumTF.CheckedChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUseAttendTF_EnabledChanged(sender As Object, e As EventArgs) Handles chkUseAttendTF.EnabledChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUsePaymentTF_EnabledChanged(sender As Object, e As EventArgs) Handles chkUsePaymentTF.EnabledChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUseCounselTF_EnabledChanged(sender As Object, e As EventArgs) Handles chkUseCounselTF.EnabledChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUsePointTF_EnabledChanged(sender As Object, e As EventArgs) Handles chkUsePointTF.EnabledChanged
        sbCheckedChanged()
    End Sub

    Private Sub chkUseAlbumTF_EnabledChanged(sender As Object, e As EventArgs) Handles chkUseAlbumTF.EnabledChanged
        sbCheckedChanged()
    End Sub

    Private Sub sbCheckedChanged()
        ' 연동 설정 체크
        txtNameAttend.Enabled = chkUseAttendTF.Checked And chkUseAttendTF.Enabled
        txtNamePayment.Enabled = chkUsePaymentTF.Checked And chkUsePaymentTF.Enabled
        txtNameCounsel.Enabled = chkUseCounselTF.Checked And chkUseCounselTF.Enabled
        txtNamePoint.Enabled = chkUsePointTF.Checked And chkUsePointTF.Enabled
        txtNameAlbum.Enabled = chkUseAlbumTF.Checked And chkUseAlbumTF.Enabled
    End Sub

    Private Sub chkVisibleMembershipTF_CheckedChanged() Handles chkVisibleMembershipTF.CheckedChanged
        ' The barcode-type option can be changed only while the membership display is turned on.
        ' Its Checked value is still saved when it is disabled.
        chkMembershipBarCodeType.Enabled = chkVisibleMembershipTF.Checked
    End Sub
End Class
