' Runs a chain of modal payment dialogs, used both to extend the usage period and to upgrade to a
' premium price. The first form picks the plan and price. frmSmsPayStep2 collects the payer's
' name, mobile and email. frmSmsPayStep3 takes the payment method and provides the pay key. Free
' orders are then marked paid directly. Bank-transfer orders only show account details. Other
' methods show a result form and then query whether the pay key was paid. Each function returns
' True only after a free update or a positive paid-amount check.
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RenriLia.DBCONN
Imports RenriLia.VARS
Imports System.Data.SqlClient

Module FUNC_USEPLAN
    '사용기간 연장
    Public Function sbCallUsePlanPay() As Boolean
        ' Left False when any dialog is cancelled, on the bank-transfer path, or when the payment
        ' check fails.
        Dim blnReturn As Boolean = False
        Try
            Dim frmUserUsePlanPay As New frmUserUsePlanPay
            ' Each step continues only on DialogResult.OK, so cancelling anywhere ends the flow
            ' with False.
            If frmUserUsePlanPay.ShowDialog = DialogResult.OK Then
                Dim frmSmsPayStep2 As New frmSmsPayStep2("")
                If frmSmsPayStep2.ShowDialog = DialogResult.OK Then
                    ' The period extension uses the fixed product code "limitdate" and a fixed
                    ' product label.
                    Dim frmSmsPayStep3 As New frmSmsPayStep3(VARS_LOGIN_HEADUSER_KEY, frmSmsPayStep2.fnGetUserName, frmSmsPayStep2.fnGetUserMobile, frmSmsPayStep2.fnGetUserEmail, "limitdate", "이용기간", frmUserUsePlanPay.fnGetPayPrice, False)
                    frmSmsPayStep3.AddMonth = frmUserUsePlanPay.fnGetAddMonth
                    frmSmsPayStep3.PremiumPriceKey = frmUserUsePlanPay.fnGetPriceKey
                    ' The option text is the month count plus "개월", e.g. 3 gives "3개월".
                    frmSmsPayStep3.PayOption = frmUserUsePlanPay.fnGetAddMonth & "개월"
                    If frmSmsPayStep3.ShowDialog = DialogResult.OK Then
                        ' A zero price skips the payment screens; the pay key is updated directly
                        ' as paid with price 0, and the scalar result is not used.
                        If frmUserUsePlanPay.fnGetPayPrice = 0 Then
                            Dim intPayKey As Integer = fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_UPDATE", New SqlParameter("@ProjectKey", 15), New SqlParameter("@PayKey", frmSmsPayStep3.fnGetPayKey), New SqlParameter("@PayPrice", 0), New SqlParameter("@PayMethod", ""), New SqlParameter("@AutoTF", True))
                            blnReturn = True
                            ShowMsg("무료 결제 처리가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
                        Else
                            ' Bank transfer only shows the account details, so blnReturn stays
                            ' False on this path.
                            If frmSmsPayStep3.fnGetPayMethod = "무통장" Then
                                Dim frmSMP As New RiverControl.frmCalroFenBankView(frmSmsPayStep2.fnGetUserName, frmUserUsePlanPay.fnGetPayPrice, My.Resources.vitamin_icon)
                                frmSMP.ShowDialog()
                            Else
                                ' The result form is shown modally; the database check runs after
                                ' it closes.
                                Dim frmSmsPayResult As New frmSmsPayResult(frmSmsPayStep3.fnGetPayKey, frmSmsPayStep2.fnGetUserName, frmSmsPayStep2.fnGetUserMobile, "limitdate", frmUserUsePlanPay.fnGetPayPrice, frmSmsPayStep3.fnGetPayReqUrl)
                                frmSmsPayResult.ShowDialog()
                                ' Errors from the check are swallowed, which leaves False with no
                                ' message shown.
                                Try
                                    Dim intPayPriceCheck As Integer = fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK", New SqlParameter("@ProjectKey", 15), New SqlParameter("@PayKey", frmSmsPayStep3.fnGetPayKey))
                                    ' A positive paid amount for this pay key counts as a
                                    ' completed payment.
                                    If intPayPriceCheck > 0 Then
                                        blnReturn = True
                                        ShowMsg("결제가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
                                    Else
                                        ShowMsg("결제 처리가 되지 않았습니다.", MsgBoxStyle.Information)
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_USEPLAN:sbCallUsePlanPay", ex)
        End Try
        Return blnReturn
    End Function

    '프리미엄 가격 업
    Public Function sbCallUsePlanUpgrade(Optional blnMemberReleaseTF As Boolean = False) As Boolean
        Dim blnReturn As Boolean = False
        Try
            Dim frmUserUsePlanUpgrade As New frmUserUsePlanUpgrade
            ' Passed to the upgrade form before it is shown, so the form can behave differently in
            ' member-limit-release mode.
            frmUserUsePlanUpgrade.MODE_MEMBER_LIMIT_RELEASE = blnMemberReleaseTF
            If frmUserUsePlanUpgrade.ShowDialog = DialogResult.OK Then
                Dim frmSmsPayStep2 As New frmSmsPayStep2("")
                If frmSmsPayStep2.ShowDialog = DialogResult.OK Then
                    ' Unlike the extension flow, the product code, name and price all come from
                    ' the upgrade form.
                    Dim frmSmsPayStep3 As New frmSmsPayStep3(VARS_LOGIN_HEADUSER_KEY, frmSmsPayStep2.fnGetUserName, frmSmsPayStep2.fnGetUserMobile, frmSmsPayStep2.fnGetUserEmail, frmUserUsePlanUpgrade.fnGetProductCode, frmUserUsePlanUpgrade.fnGetProductName, frmUserUsePlanUpgrade.fnGetPayPrice, False)
                    frmSmsPayStep3.PremiumPriceKey = frmUserUsePlanUpgrade.fnGetPriceKey
                    ' The upgrade also passes the post-upgrade monthly price and the form's price
                    ' text as the option.
                    frmSmsPayStep3.MonthPrice = frmUserUsePlanUpgrade.fnGetMonthPriceAfter
                    frmSmsPayStep3.PayOption = frmUserUsePlanUpgrade.fnGetPriceText
                    If frmSmsPayStep3.ShowDialog = DialogResult.OK Then
                        If frmUserUsePlanUpgrade.fnGetPayPrice = 0 Then
                            ' The free-upgrade update sends a different parameter set from the
                            ' extension flow: method "무통장", empty Tid and ReceiptUrl, MobileTF
                            ' False, and no PayPrice.
                            fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_UPDATE", New SqlParameter("@ProjectKey", 15), New SqlParameter("@PayKey", frmSmsPayStep3.fnGetPayKey), New SqlParameter("@PayMethod", "무통장"), New SqlParameter("@Tid", ""), New SqlParameter("@ReceiptUrl", ""), New SqlParameter("@MobileTF", False), New SqlParameter("@AutoTF", True))
                            blnReturn = True
                            ShowMsg("무료 결제 처리되었습니다. 감사합니다.", MsgBoxStyle.Information)
                        Else
                            ' As in the extension flow, bank transfer shows account details and
                            ' returns False.
                            If frmSmsPayStep3.fnGetPayMethod = "무통장" Then
                                Dim frmSMP As New RiverControl.frmCalroFenBankView(frmSmsPayStep2.fnGetUserName, frmUserUsePlanUpgrade.fnGetPayPrice, My.Resources.vitamin_icon)
                                frmSMP.ShowDialog()
                            Else
                                Dim frmSmsPayResult As New frmSmsPayResult(frmSmsPayStep3.fnGetPayKey, frmSmsPayStep2.fnGetUserName, frmSmsPayStep2.fnGetUserMobile, frmUserUsePlanUpgrade.fnGetProductCode, frmUserUsePlanUpgrade.fnGetPayPrice, frmSmsPayStep3.fnGetPayReqUrl)
                                frmSmsPayResult.ShowDialog()
                                Try
                                    ' Same paid-amount check as the extension flow; a value above
                                    ' zero sets True.
                                    Dim intPayPriceCheck As Integer = fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK", New SqlParameter("@ProjectKey", 15), New SqlParameter("@PayKey", frmSmsPayStep3.fnGetPayKey))
                                    If intPayPriceCheck > 0 Then
                                        blnReturn = True
                                        ShowMsg("결제가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
                                    Else
                                        ShowMsg("결제 처리가 되지 않았습니다.", MsgBoxStyle.Information)
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_USEPLAN:sbCallUsePlanPay", ex)
        End Try
        Return blnReturn
    End Function

End Module
