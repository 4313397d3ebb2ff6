' Fills the service settings form for the logged-in user from six stored-procedure queries, each
' keyed by VARS.VARS_LOGIN_USER_KEY, and from the application's My.Settings values. update_info
' reuses the form-level dt field for every query, and each section sets text, colors, checked
' states and enabled states on the form's controls. The KS CAT connection fields are loaded from
' settings only after both the KSNET and card sections have had the chance to enable
' chkKsCatUseTF, so that order must be kept. An exception ends the load at the failing step, and
' the Finally block restores the cursor.
Imports System.Data.SqlClient

Partial Public Class frmConfigService
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Runs the sections top to bottom inside one Try. Controls filled before a failure keep their
    ''' new values, and controls for the later sections keep whatever they held before. Within each
    ''' section, a result with several rows is applied row by row, so the last row's values are the
    ''' ones left on screen.
    ''' </summary>
    Private Sub update_info()
        Try
            ' Shows a wait cursor for the whole load. The Finally block sets it back even when a
            ' query or conversion throws.
            Me.Cursor = Cursors.WaitCursor

            '현재 사용자 단문 및 장애등 결과 처리
            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN,
                "CS_USER_CID_SELECT",
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            )
            ' With no row returned, the SMS, push and multi-CID controls keep their existing
            ' state.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Me.chkUnRegSmsSendTF.Checked = CBool(dr("UnRegSmsSendTF"))
                    Me.cboUnRegSmsNumber.fnSetKey("SenderNumber") = dr("UnRegSmsNumber").ToString
                    Me.txtUnRegSmsMessage.Text = dr("UnRegSmsMessage").ToString
                    Me.chkMissCallPushTF.Checked = CBool(dr("MissCallPushTF"))
                    Me.chkMultiCidTF.Checked = CBool(dr("MultiCidTF"))
                    If CBool(dr("MultiCidTF")) = False Then
                        ' Disposing a control removes it from its parent, so when MultiCidTF is
                        ' false the multi-CID tab is dropped from the form rather than hidden.
                        Me.tabMultiCid.Dispose()
                    End If
                Next
            End If

            ' An empty setting or "Z" selects "Z" and skips the Else block. In that case the CID
            ' ID, password, view and alert options are not loaded, and blnKtTestLoginTF is not set
            ' here.
            If My.Settings.CONFIG_CID_USEDIV.Length = 0 Or My.Settings.CONFIG_CID_USEDIV = "Z" Then
                Me.cboCidDiv.fnSetKey("") = "Z"
            Else
                Select Case My.Settings.CONFIG_CID_USEDIV
                    Case "A"
                        Me.cboCidDiv.fnSetKey("") = "A"
                    Case "B"
                        Me.cboCidDiv.fnSetKey("") = "B"
                    ' "I" has no entry of its own in cboCidDiv: a stored "I" selects "B". Any code
                    ' not listed falls to "Z".
                    Case "I"
                        Me.cboCidDiv.fnSetKey("") = "B"
                    Case "F"
                        Me.cboCidDiv.fnSetKey("") = "F"
                    Case "D"
                        Me.cboCidDiv.fnSetKey("") = "D"
                    Case Else
                        Me.cboCidDiv.fnSetKey("") = "Z"
                End Select
                ' The credentials and notification checkboxes are copied from settings only when a
                ' non-"Z" division is stored.
                Me.txtCidId.Text = My.Settings.CONFIG_CID_ID
                Me.txtCidPwd.Text = My.Settings.CONFIG_CID_PW
                Me.chkViewAlertTF.Checked = My.Settings.CONFIG_CID_ALERT_TF
                Me.chkViewMemberTF.Checked = My.Settings.CONFIG_CID_MEMBER_TF
                Me.chkViewPopupTF.Checked = My.Settings.CONFIG_CID_POPUP_TF
                Me.chkCallAlertTF.Checked = My.Settings.CONFIG_CALL_ALERT_TF
                Me.chkCallMemberTF.Checked = My.Settings.CONFIG_CALL_MEMBER_TF
                Me.chkCallPopupTF.Checked = My.Settings.CONFIG_CALL_POPUP_TF
                Me.chkSmsAlertTF.Checked = My.Settings.CONFIG_SMS_ALERT_TF
                Me.chkSmsSoundTF.Checked = My.Settings.CONFIG_SMS_SOUND_TF
                Me.cboCidAlertTime.fnSetKey("") = CStr(My.Settings.CONFIG_CID_ALERT_TIME)

                ' Set only on this path, after the CID settings have been copied onto the form.
                blnKtTestLoginTF = True

            End If

            'BAROERP 계정 확인
            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN,
                "CS_USER_BAROERP_SELECT",
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each value goes through fnGetDecryptAES only when the stored column is
                    ' non-empty. An empty column leaves the textbox unchanged.
                    If dr("BaroErpId").ToString.Length > 0 Then
                        Me.txtBaroErpId.Text = RiverControl.RcUserLib.fnGetDecryptAES(CStr(dr("BaroErpId")), "YOUR_BAROERP_AES_KEY")
                    End If
                    If dr("BaroErpPwd").ToString.Length > 0 Then
                        Me.txtBaroErpPwd.Text = RiverControl.RcUserLib.fnGetDecryptAES(CStr(dr("BaroErpPwd")), "YOUR_BAROERP_AES_KEY")
                    End If
                Next
            End If

            '녹취정보 확인
            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN,
                "CS_USER_RECORDON_SELECT",
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Only status "A" switches the record controls to the registered state. Any
                    ' other status leaves the status text and buttons as they were, but the path
                    ' is still shown.
                    If dr("RecordOnStatus") = "A" Then
                        Me.txtRecordOnStatus.Text = "등록완료"
                        Me.txtRecordOnStatus.ForeColor = Color.MediumSeaGreen
                        Me.btnRecordOnApply.Enabled = False
                        Me.btnRecordOnPath.Enabled = True
                    End If
                    Me.txtRecordOnPath.Text = CStr(dr("RecordOnPath"))
                Next
            Else
                ' With no row returned, the section resets to the unregistered state: apply is
                ' enabled, path selection is disabled and the path is cleared.
                Me.txtRecordOnStatus.Text = "미등록"
                Me.btnRecordOnApply.Enabled = True
                Me.btnRecordOnPath.Enabled = False
                Me.txtRecordOnPath.Text = ""
            End If

            'KSNET 설정
            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN,
                "CS_USER_KSCAT_SELECT",
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Every branch shows KsCatStatusText, and each status sets its own color and
                    ' button states. "K" is the only branch here that enables the KS CAT
                    ' connection controls and the paper request button. An unknown status changes
                    ' only the text.
                    Select Case dr("KsCatStatus")
                        Case "A"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.btnKsNetReg.Enabled = True
                            Me.btnPrintPaperReq.Enabled = False
                            Me.txtKsVatEmail.Enabled = False
                        Case "B"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.txtKsCatStatus.ForeColor = Color.DodgerBlue
                            Me.btnKsNetReg.Enabled = False
                            Me.btnPrintPaperReq.Enabled = False
                        Case "C"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.txtKsCatStatus.ForeColor = Color.DodgerBlue
                            Me.btnKsNetReg.Enabled = False
                            Me.btnPrintPaperReq.Enabled = False
                        Case "D"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.txtKsCatStatus.ForeColor = Color.Gold
                            Me.btnKsNetReg.Enabled = True
                            Me.btnPrintPaperReq.Enabled = False
                        Case "E"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.txtKsCatStatus.ForeColor = Color.OrangeRed
                            Me.btnKsNetReg.Enabled = True
                            Me.btnPrintPaperReq.Enabled = False
                        Case "F"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.txtKsCatStatus.ForeColor = Color.OrangeRed
                            Me.btnKsNetReg.Enabled = True
                            Me.btnPrintPaperReq.Enabled = False
                        Case "K"
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                            Me.txtKsCatStatus.ForeColor = Color.MediumSeaGreen
                            Me.btnKsNetReg.Enabled = False
                            Me.btnPrintPaperReq.Enabled = True

                            Me.chkKsCatUseTF.Enabled = True
                            Me.cboKsCatId.Enabled = True
                            Me.txtKsCatIp.Enabled = True
                            Me.txtKsCatPort.Enabled = True
                        Case Else
                            Me.txtKsCatStatus.Text = dr("KsCatStatusText").ToString
                    End Select
                    ' Joins the error message and its detail with a line break, so both appear in
                    ' one multi-line box.
                    Me.txtKsCatErrText.Text = dr("KsCatErrMsg").ToString & vbCrLf & dr("KsCatErrDetail").ToString
                    Me.txtKsVatEmail.Text = dr("KsVatEmail").ToString
                    ' Runs after the Select for every returned row, so the VAT e-mail box ends
                    ' enabled for every status except "A". It also stays disabled when no row exists.
                    Me.txtKsVatEmail.Enabled = (dr("KsCatStatus").ToString <> "A")
                Next
            Else
                ' With no KSNET row, registration is allowed and the VAT e-mail box stays locked.
                Me.btnKsNetReg.Enabled = True
                Me.txtKsVatEmail.Enabled = False
            End If

            'CARD 설정
            dt = DBCONN.fnGetExecProcSelect(
                2,
                "CO_PG..CS_MERCHANT_SELECT",
                New SqlParameter("@ProjectKey", 15),
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Only REQ, COM and REJ are handled. Any other merchant status leaves the card
                    ' controls unchanged.
                    Select Case dr("MerchantStatus").ToString
                        Case "REQ"
                            Me.txtInnoPayStatus.Text = "신청"
                            Me.txtInnoPayStatus.ForeColor = Color.DodgerBlue
                            Me.btnInnoPayReg.Enabled = False
                            Me.btnInnoPayMerchantAddReq.Enabled = False
                            Me.txtInnoPayErrorText.Text = "가맹점 정보 확인중입니다. 빠른 시일내로 처리하도록 하겠습니다."

                        Case "COM"
                            Me.txtInnoPayStatus.Text = "등록 완료"
                            Me.txtInnoPayStatus.ForeColor = Color.MediumSeaGreen
                            Me.btnInnoPayReg.Enabled = False
                            Me.btnInnoPayMerchantAddReq.Enabled = False
                            Me.txtInnoPayErrorText.Text = "이노페이 가맹점 등록이 완료되었습니다."

                            ' A completed merchant registration enables the KS CAT connection
                            ' controls even when the KSNET status is not "K". The check that
                            ' follows this section relies on that.
                            Me.chkKsCatUseTF.Enabled = True
                            Me.cboKsCatId.Enabled = True
                            Me.txtKsCatIp.Enabled = True
                            Me.txtKsCatPort.Enabled = True
                        Case "REJ"
                            Me.txtInnoPayStatus.Text = "반려"
                            Me.txtInnoPayStatus.ForeColor = Color.OrangeRed
                            Me.btnInnoPayReg.Enabled = False
                            Me.btnInnoPayMerchantAddReq.Enabled = True
                            Me.txtInnoPayErrorText.Text = "상점 정보가 확인되지 않습니다. 다른 채널을 통하여 이노페이에 가맹한 경우 별도 문의하여 주시기 바랍니다."
                    End Select
                Next
            Else
                ' No merchant row means unregistered, so both the register and the merchant add
                ' request buttons are enabled.
                Me.txtInnoPayStatus.Text = "미등록"
                Me.txtInnoPayStatus.ForeColor = Color.Black
                Me.btnInnoPayReg.Enabled = True
                Me.btnInnoPayMerchantAddReq.Enabled = True
            End If
            ' chkKsCatUseTF.Enabled serves as the signal set by either the "K" KSNET status or the
            ' "COM" merchant status. Only when one of them enabled it are the stored KS CAT use
            ' flag, ID, IP and port copied in. For example, KSNET "D" with merchant "COM" still
            ' loads them.
            If Me.chkKsCatUseTF.Enabled = True Then
                Me.chkKsCatUseTF.Checked = My.Settings.CONFIG_KSCAT_USE_TF
                Me.cboKsCatId.fnSetKey("") = My.Settings.CONFIG_KSCAT_ID
                Me.txtKsCatIp.Text = My.Settings.CONFIG_KSCAT_IP
                Me.txtKsCatPort.Text = CStr(My.Settings.CONFIG_KSCAT_PORT)
            End If

            'EMAIL 확인
            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN,
                "CS_USER_EMAIL_SELECT",
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' A named server is selected in the combo by its URL. Without a name, the
                    ' combo is set to "-" and the URL and port go into the manual SMTP fields
                    ' instead.
                    If dr("EmailServerName").ToString.Length > 0 Then
                        Me.cboEmailServer.fnSetKey("") = dr("EmailServerUrl").ToString
                    Else
                        Me.cboEmailServer.fnSetKey("") = "-"
                        Me.txtSmtpServer.Text = dr("EmailServerUrl").ToString
                        ' CInt first turns the port column into an integer, then CStr formats it
                        ' for SetMoneyValue.
                        Me.txtSmtpPort.SetMoneyValue = CStr(CInt(dr("EmailPort")))
                    End If
                    Me.txtEmailId.Text = CStr(dr("EmailId"))
                    Me.txtEmailSender.Text = CStr(dr("EmailSender"))
                    If dr("EmailPwd").ToString.Length > 0 Then
                        ' Like the ERP fields, the password is passed through fnGetDecryptAES only
                        ' when the column is non-empty.
                        Me.txtEmailPwd.Text = RiverControl.RcUserLib.fnGetDecryptAES(CStr(dr("EmailPwd")), "YOUR_EMAIL_AES_KEY")
                    End If
                Next
            End If
        Catch ex As Exception
            ' Reports the failure with the form's title as context. The remaining sections are not
            ' run.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
