''' <summary>
''' Runs the SMS balance top-up: real-name check, amount, payer details, then payment method. An
''' amount from the caller skips the amount dialog and turns a bank deposit into a deposit-check
''' request. Otherwise a bank deposit only shows account details. Other methods are confirmed by
''' querying the payment record afterwards. Returns True only when a deposit request was sent or a
''' payment was confirmed.
''' </summary>
Module FUNC_PAY

    Public Function sbSmsPayReq(Optional intPayPrice As Integer = 0, Optional strUserName As String = "") As Boolean
        Dim blnResult As Boolean = False

        Try
            If VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
                ' The flag is read again after the call, so the flow continues only if
                ' authentication set it.
                Call FUNC_SMS.fnAuthRealName(0, "")

                If VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
                    ' 본인인증을 완료하지 않았다면 더 이상 진행하지 않는다.
                    ShowMsg("본인 인증을 먼저 완료하여 주세요.", MsgBoxStyle.Exclamation)
                    blnResult = False
                    Return blnResult
                End If
            End If

            Dim blnSmsPayReq As Boolean = False
            Dim blnEntireAmountCashReceiptTF As Boolean = False

            ' An amount from the caller always asks for a full-amount cash receipt. For a bank
            ' deposit it also sends a deposit-check request instead of showing account details.
            If intPayPrice > 0 Then
                blnSmsPayReq = True
                blnEntireAmountCashReceiptTF = True
            End If

            If intPayPrice = 0 Then
                Dim frmSmsPayStep1 As New frmSmsPayStep1
                If frmSmsPayStep1.ShowDialog() = DialogResult.OK Then
                    intPayPrice = frmSmsPayStep1.fnGetPayPrice
                    ' An amount chosen in the dialog gets the full-amount receipt flag only above
                    ' 100000: 150000 sets it, 100000 does not.
                    If intPayPrice > 100000 Then
                        blnEntireAmountCashReceiptTF = True
                    End If
                End If
            End If

            ' Still 0 here when the amount dialog was cancelled, which ends the flow with False.
            If intPayPrice > 0 Then
                Dim frmSmsPayStep2 As New frmSmsPayStep2(strUserName)
                If frmSmsPayStep2.ShowDialog = DialogResult.OK Then


                    Dim frmSmsPayStep3 As New frmSmsPayStep3(VARS.VARS_LOGIN_USER_KEY, frmSmsPayStep2.fnGetUserName, frmSmsPayStep2.fnGetUserMobile,
                                                             frmSmsPayStep2.fnGetUserEmail, "sms", "잔액 충전", intPayPrice, blnEntireAmountCashReceiptTF)

                    If frmSmsPayStep3.ShowDialog = DialogResult.OK Then
                        If frmSmsPayStep3.fnGetPayMethod = "무통장" Then
                            If blnSmsPayReq Then
                                If RiverControl.RcSms.fnSmsBankingReq(15, "비타민CRM", VARS.VARS_LOGIN_USER_KEY, VARS.VARS_LOGIN_USER_NAME, VARS.VARS_LOGIN_USER_MOBILE, frmSmsPayStep2.fnGetUserName, intPayPrice, "") Then
                                    ShowMsg("입금 확인 요청이 완료되었습니다." & vbCrLf & "확인 후 즉시 처리를 하도록 하겠습니다. 감사합니다.", MsgBoxStyle.Information)
                                    blnResult = True
                                Else
                                    ShowMsg("입금 확인 요청을 할 수 없습니다. 고객센터로 문의하여 주세요.", MsgBoxStyle.Exclamation)
                                End If

                            Else

                                ' Only shows the account details; the result stays False because
                                ' no payment has been confirmed yet.
                                Dim frmBankView As New RiverControl.frmCalroFenBankView(frmSmsPayStep2.fnGetUserName, intPayPrice, My.Resources.vitamin_icon)
                                frmBankView.ShowDialog()

                            End If


                        Else
                            Dim frmSmsPayResult As New frmSmsPayResult(frmSmsPayStep3.fnGetPayKey, frmSmsPayStep2.fnGetUserName, frmSmsPayStep2.fnGetUserMobile, "잔액 충전", intPayPrice, frmSmsPayStep3.fnGetPayReqUrl)
                            frmSmsPayResult.ShowDialog()

                            Try
                                ' Checks server 1 for a completed payment under project key 15 and
                                ' the key from step 3. Errors in this check are swallowed, leaving
                                ' False with no message.
                                Dim intPayCheck As Integer = DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK",
                                               New SqlClient.SqlParameter("@ProjectKey", 15),
                                               New SqlClient.SqlParameter("@PayKey", frmSmsPayStep3.fnGetPayKey))

                                If intPayCheck > 0 Then
                                    ShowMsg("결제가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
                                    blnResult = True
                                Else
                                    ShowMsg("결제 처리가 되지 않았습니다.", MsgBoxStyle.Information)
                                End If

                            Catch ex As Exception

                            End Try
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_SMS:sbSmsPayReq", ex)
        End Try

        Return blnResult

    End Function


End Module
