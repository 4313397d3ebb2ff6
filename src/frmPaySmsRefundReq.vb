' Builds a refund request for a user's prepaid SMS balance. On load it reads the balance, the
' verified real name and the business owner name, then picks one paid SMS charge and decides
' whether the refund reverses the original payment or goes to a bank account. update_status then
' applies the period and business-info rules, computes the deduction and the refund, and enables
' or disables submission. Account refunds need btnBankConfirm to match the account holder to one
' of the user's names before btnOk submits. Submission inserts the request, clears the balance,
' logs the work and pushes an admin notice.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmPaySmsRefundReq
    ''' <summary>
    ''' Current SMS balance in won; it is the base of the refund amount and decides whether a phone
    ''' payment can be cancelled.
    ''' </summary>
    Private intSmsMoney As Integer = 0
    Private strRealName As String = ""
    Private strOwnerName As String = ""
    Private blnCompanyTF As Boolean = False
    Private intPayPrice As Integer = 0
    ''' <summary>
    ''' Keeps the form-creation time if no matching payment is found, so the period checks pass and
    ''' the zero pay price check reports the missing transaction instead.
    ''' </summary>
    Private dtpPayDate As DateTime = Now
    Private intServicePrice As Integer = 0
    Private intDeductPrice As Integer = 0
    Private intRefundPrice As Integer = 0
    ''' <summary>
    ''' Set only by a successful account-holder check and sent with the request; it stays empty for
    ''' cancellation refunds.
    ''' </summary>
    Private strRefundBankOwner As String = ""
    ''' <summary>
    ''' Holds the raw pay-method code from the payment row, not the label shown to the user.
    ''' </summary>
    Private strRefundMethod As String = ""
    ''' <summary>
    ''' The oid and tid values identify the original transaction and are sent with the refund
    ''' request.
    ''' </summary>
    Private strOid As String = ""
    Private strTid As String = ""

    ''' <summary>
    ''' Order matters: update_payment compares against intSmsMoney from update_money, and
    ''' update_status reads fields and the refund-method text that both earlier calls set.
    ''' </summary>
    Private Sub frmPaySmsRefundReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RcCombo.fnSetComboBank(cboBankName, "은행 선택")
        Call update_money()
        Call update_payment()
        Call update_status()
    End Sub
    Private Sub update_money()
        Try
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intSmsMoney = dr("SmsMoneyPay")
                    txtSmsMoney.Text = RcUserLib.fnFormatComma(intSmsMoney) & "원"
                Next
            End If
            ' Real name is looked up under the head user key and kept only when the row is marked
            ' name-authenticated; with several rows the last authenticated one wins.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_NAMEAUTH_SELECT", {New SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr2 As DataRow In dt.Rows
                    If dr2("NameAuthTF") Then
                        strRealName = dr2("RealName").ToString
                    End If
                Next
            End If
            ' When blnCompanyTF is false, account refunds are blocked later; with several rows the
            ' last row's values stay.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_COMPANYINFO_SELECT", {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr2 As DataRow In dt.Rows
                    strOwnerName = dr2("OwnerName").ToString
                    blnCompanyTF = dr2("CompanyTF")
                Next
            End If
        Catch ex As Exception
            fnErrorReport(MyBase.Text, ex)
        End Try
    End Sub
    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Reads paid, uncancelled charges over a 24-year window back from now, for the same
            ' project key 15 used on insert.
            dt = DBCONN.fnGetExecProcSelect(1, "CO_CALROFEN..CS_PAY_SELECT", {New SqlParameter("@ProjectKey", 15),
                                                                             New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                             New SqlParameter("@PayTF", 1),
                                                                             New SqlParameter("@CancelTF", 0),
                                                                             New SqlParameter("@StartDate", Now.AddYears(-24)),
                                                                             New SqlParameter("@EndDate", Now)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Only the first row that is paid, of type sms and has a positive price is
                    ' used; Exit For stops there, so row order from the procedure decides which
                    ' charge is refunded.
                    If CBool(dr("PayTF")) And dr("PayDiv").ToString = "sms" And CInt(dr("PayPrice")) > 0 Then
                        intPayPrice = dr("PayPrice")
                        dtpPayDate = dr("PayDate")
                        ' ServicePrice is read only when the result has that column; otherwise it
                        ' stays 0 and no bonus is deducted.
                        If dt.Columns.Contains("ServicePrice") Then intServicePrice = dr("ServicePrice")
                        txtPayPrice.Text = RcUserLib.fnFormatComma(intPayPrice) & "원"

                        strRefundMethod = dr("PayMethod").ToString
                        ' An empty method gets the bank-deposit label, which matches no case below
                        ' and so becomes an account refund.
                        If strRefundMethod.Length = 0 Then strRefundMethod = "무통장"
                        Select Case strRefundMethod
                            Case "SC0010"
                                'SMS 신용카드
                                txtPayMethod.Text = "신용카드"
                                txtRefundMethod.Text = "결제 취소"
                            Case "간편결제"
                                'SMS 간편결제
                                txtPayMethod.Text = "간편결제"
                                txtRefundMethod.Text = "결제 취소"
                            Case "SC0030"
                                'SMS 계좌이체
                                txtPayMethod.Text = "계좌이체"
                                ' A transfer paid 200 days ago fails this test and is refunded to
                                ' an account instead of cancelled.
                                If dtpPayDate > Now.AddDays(-180) Then
                                    'SMS 계좌이체는 180일 이내 취소 가능
                                    txtRefundMethod.Text = "결제 취소"
                                Else
                                    txtRefundMethod.Text = "계좌 환불"
                                End If
                            Case "SC0040"
                                'SMS 가상계좌
                                txtPayMethod.Text = "가상계좌"
                                txtRefundMethod.Text = "계좌 환불"
                            Case "SC0060"
                                'SMS 휴대폰
                                txtPayMethod.Text = "휴대폰"
                                ' Any partial use of the balance means it no longer equals the
                                ' paid amount, so the refund goes to an account.
                                If intPayPrice = intSmsMoney Then
                                    'SMS 휴대폰은 결제 금액과 환불 금액이 같을 때 바로 결제 취소
                                    txtRefundMethod.Text = "결제 취소"
                                Else
                                    txtRefundMethod.Text = "계좌 환불"
                                End If
                            Case Else
                                txtPayMethod.Text = dr("PayMethod").ToString
                                txtRefundMethod.Text = "계좌 환불"
                        End Select

                        ' Bank inputs are editable only for account refunds; for cancellations
                        ' they stay disabled, which also passes the bank check in btnOk_Click.
                        If txtRefundMethod.Text = "계좌 환불" Then
                            cboBankName.Enabled = True
                            txtAccountNumber.Enabled = True
                            btnBankConfirm.Enabled = True
                        Else
                            cboBankName.Enabled = False
                            txtAccountNumber.Enabled = False
                            btnBankConfirm.Enabled = False
                        End If
                        txtPayDate.Text = RcUserLib.fnFormatDate(dtpPayDate)
                        strOid = dr("oid")
                        strTid = dr("tid")

                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport(MyBase.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_status()
        ' Checks run in order and each later one applies only while blnOK is still true, so
        ' msgerror holds the first failure.
        Dim blnOK As Boolean = True
        Dim msgerror As String = ""
        If intSmsMoney = 0 Then
            blnOK = False
            msgerror = "환불 가능한 잔액이 없습니다."
        Else
            ' Charges of 50,000 won or more may be refunded within two years of payment, smaller
            ' ones within one year; a 30,000 won charge paid 13 months ago fails.
            If intPayPrice >= 50000 Then
                '결제일로부터 2년 이내
                If dtpPayDate < Now.AddYears(-2) Then
                    blnOK = False
                    msgerror = "환불 가능한 기간을 초과하였습니다."
                End If
            Else
                '결제일로부터 1년 이내
                If dtpPayDate < Now.AddYears(-1) Then
                    blnOK = False
                    msgerror = "환불 가능한 기간을 초과하였습니다."
                End If
            End If
        End If

        ' Catches the case where a balance exists but update_payment found no qualifying charge.
        If blnOK And intPayPrice = 0 Then
            blnOK = False
            msgerror = "환불 가능한 거래 내역이 없습니다."
        End If

        '환불 방법이 계좌 환불일 경우 사업자 정보가 없으면 환불 불가능
        If blnOK And txtRefundMethod.Text = "계좌 환불" And blnCompanyTF = False Then
            blnOK = False
            msgerror = "환불 세금계산서 발행을 위한 사업자 정보를 입력해 주세요."
        End If

        If blnOK Then
            ' No fee applies only when the balance is untouched (equal to the paid amount) and the
            ' payment is under seven days old; then only any bonus is deducted.
            If intPayPrice = intSmsMoney And dtpPayDate > Now.AddDays(-7) Then
                If intServicePrice > 0 Then
                    intDeductPrice = intServicePrice
                    RcCommentLabel1.fnSetText = "환불 금액 = 현재 잔액 - 서비스 또는 사은품"
                Else
                    intDeductPrice = 0

                    RcCommentLabel1.fnSetText = "미사용 잔액은 최초 결제 방법으로 취소가 됩니다."
                End If
            Else
                If intServicePrice > 0 Then
                    ' Otherwise 15% of the paid amount plus any bonus is withheld, the Double
                    ' result converted to Integer. Example: paid 33,000, bonus 3,000, balance
                    ' 20,000 gives 4,950 + 3,000 = 7,950 deducted and 12,050 refunded.
                    intDeductPrice = ((intPayPrice * 0.15) + intServicePrice)
                    RcCommentLabel1.fnSetText = "환불 금액 = 현재 잔액 - (결제 금액 × 0.15) - 서비스 또는 사은품"
                Else
                    intDeductPrice = (intPayPrice * 0.15)
                    RcCommentLabel1.fnSetText = "환불 금액 = 현재 잔액 - (결제 금액 × 0.15)"
                End If
            End If
            txtDeductPrice.Text = RcUserLib.fnFormatComma(intDeductPrice)
            intRefundPrice = intSmsMoney - intDeductPrice
            ' A deduction larger than the balance clamps the refund to 0, which the next check
            ' then rejects.
            If intRefundPrice < 0 Then intRefundPrice = 0
            txtRefundPrice.Text = RcUserLib.fnFormatComma(intRefundPrice)
            If intRefundPrice = 0 Then
                blnOK = False
                msgerror = "환불 가능한 잔액이 없습니다."
            End If
        End If

        ' Status text and colour show the result; the fund panel and btnOk follow blnOK.
        If blnOK Then
            txtRefundStatus.Text = "환불 가능"
            txtRefundStatus.ForeColor = Color.MediumSeaGreen
            pnlSaveChildFund.Enabled = True
            btnOk.Enabled = True
        Else
            txtRefundStatus.Text = msgerror
            txtRefundStatus.ForeColor = Color.OrangeRed
            pnlSaveChildFund.Enabled = False
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Guards re-check the computed amounts at submit time, independent of the status display.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If intRefundPrice = 0 Then
            FUNC_MSGBOX.ShowMsg("환불가능한 잔액이 없습니다.", vbExclamation)
            Exit Sub
        End If
        ' Exactly 1,000 won is also rejected, not just smaller amounts.
        If intRefundPrice <= 1000 Then
            FUNC_MSGBOX.ShowMsg("환불 금액이 1,000원 이하일 경우 환불이 불가합니다.", vbExclamation)
            Exit Sub
        End If
        If intRefundPrice > intPayPrice Then
            FUNC_MSGBOX.ShowMsg("환불 금액이 최종 결제 금액보다 큽니다. 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            Exit Sub
        End If
        ' btnBankConfirm stays enabled until the account holder is verified, so an enabled button
        ' means the account is not yet confirmed.
        If txtRefundMethod.Text = "계좌 환불" And btnBankConfirm.Enabled = True Then
            FUNC_MSGBOX.ShowMsg("환불 받으실 계좌번호를 확인하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim result = DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_REFUNDREQ_INSERT", {New SqlParameter("@ProjectKey", 15),
                                                                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                       New SqlParameter("@CompanyTitle", VARS_LOGIN_COMPANY_TITLE),
                                                                                       New SqlParameter("@UserName", VARS_LOGIN_USER_NAME),
                                                                                       New SqlParameter("@SmsPrice", intSmsMoney),
                                                                                       New SqlParameter("@PayPrice", intPayPrice),
                                                                                       New SqlParameter("@PayMethod", txtPayMethod.Text),
                                                                                       New SqlParameter("@PayDate", dtpPayDate),
                                                                                       New SqlParameter("@PayOid", strOid),
                                                                                       New SqlParameter("@PayTid", strTid),
                                                                                       New SqlParameter("@DeductPrice", intDeductPrice),
                                                                                       New SqlParameter("@RefundPrice", intRefundPrice),
                                                                                       New SqlParameter("@RefundMethod", txtRefundMethod.Text),
                                                                                       New SqlParameter("@RefundBankName", cboBankName.fnGetSelectedCode()),
                                                                                       New SqlParameter("@RefundAccountNumber", txtAccountNumber.Text),
                                                                                       New SqlParameter("@RefundBankOwner", strRefundBankOwner)})
            ' A positive scalar counts as success; btnOk is disabled at once so the request cannot
            ' be sent twice even if the balance update below fails.
            If CInt(result) > 0 Then
                btnOk.Enabled = False
                ' Second step clears the balance; if it fails the request already exists, hence
                ' the separate message below.
                Dim result2 = DBCONN.fnGetExecProcScalar(0, "CS_USER_USERINFO_UPDATE_REFUND", {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
                If CInt(result2) > 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "잔액 환불 요청", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("환불 요청이 완료되었습니다. 환불 처리는 영업일 기준 2~3일 소요됩니다. 감사합니다.", vbInformation)

                    Dim msgtitle As String = "충전 잔액 환불"
                    Dim msgcontent As String = VARS_LOGIN_USER_NAME & "님께서 충전 잔액 " & RcUserLib.fnFormatComma(intRefundPrice) & "원 환불을 신청하였습니다."
                    ' Key-value data sent with the admin push to identify the user and project.
                    Dim dic As New Dictionary(Of String, String)
                    dic.Add("msgType", "userinfo")
                    dic.Add("projectKey", (15).ToString)
                    dic.Add("userKey", VARS_LOGIN_USER_KEY.ToString)
                    dic.Add("etcKey", "0")
                    RcSms.fnPushSendAdmin("01000000000", msgtitle, msgcontent, dic)

                    ' Setting DialogResult to OK closes the dialog and reports success to the
                    ' caller.
                    Me.DialogResult = DialogResult.OK
                Else
                    FUNC_MSGBOX.ShowMsg("환불 처리가 되었으나 잔액을 삭제하지 못하였습니다. 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            fnErrorReport(MyBase.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnBankConfirm_Click(sender As Object, e As EventArgs) Handles btnBankConfirm.Click
        ' A selected key of 0 is treated as no bank chosen.
        If cboBankName.fnGetSelectedKey() = 0 Then
            FUNC_MSGBOX.ShowMsg("은행을 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If
        If txtAccountNumber.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("계좌번호를 입력하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Dim resultCode = ""
        Dim resultMsg = ""
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The second code of the selected bank is the one sent to the holder-name lookup; a
            ' bank without it cannot be verified.
            Dim csBankCode As String = cboBankName.fnGetSelectedRcCode().fnCode(1)
            If csBankCode.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("예금주를 조회할 수 없는 은행입니다.", vbExclamation)
                ' Exit Sub inside Try still runs Finally, so the cursor is restored.
                Exit Sub
            End If
            ' The request carries an MD5 hash of a fixed prefix, the bank code and the account
            ' number as its hash parameter.
            Dim hash = RcUserLib.fnGetMD5("YOUR_HASH_SALT" & csBankCode & txtAccountNumber.Text)
            Dim rs = RcUserLib.fnHttpWebReq("http://service.example/kb/getBankingName.aspx?mnrcvBnkCd=" & csBankCode & "&mnrcvAcno=" & Uri.EscapeDataString(txtAccountNumber.Text) & "&hash=" & hash, "", "POST", "UTF-8", "")
            ' First two characters are the result code, the rest is the holder name or an error
            ' message; a response shorter than two characters throws and lands in Catch.
            resultCode = rs.Substring(0, 2)
            resultMsg = rs.Substring(2)
        Catch ex As Exception
            fnErrorReport(MyBase.Text, ex)
            ' resultCode stays empty on failure, so the final Else shows this message.
            resultMsg = "예금주 조회에 실패하였습니다. 잠시 후 다시 시도하여 주세요."
        Finally
            Me.Cursor = Cursors.Default
        End Try

        If resultCode.Equals("OK") Then
            ' Holder must equal the login user name, the authenticated real name or the company
            ' owner name; a match locks the bank inputs, which btnOk_Click treats as confirmed.
            If resultMsg = VARS_LOGIN_USER_NAME Or resultMsg = strRealName Or resultMsg = strOwnerName Then
                strRefundBankOwner = resultMsg
                FUNC_MSGBOX.ShowMsg("예금주 확인이 완료되었습니다.", vbInformation)
                cboBankName.Enabled = False
                txtAccountNumber.Enabled = False
                btnBankConfirm.Enabled = False
            Else
                ' The rejection message names only the authenticated real name, even though the
                ' other two names are also accepted.
                FUNC_MSGBOX.ShowMsg(strRealName & "님의 계좌로만 환불 가능합니다.", vbExclamation)
            End If
        Else
            FUNC_MSGBOX.ShowMsg(resultMsg, vbExclamation)
        End If
    End Sub

    Private Sub btnRefundPolicy_Click(sender As Object, e As EventArgs) Handles btnRefundPolicy.Click
        ' Opens the refund policy page through the shared web-page helper.
        RcUserLib.fnShowWebPage("https://www.service.example/doc_refund.aspx")
    End Sub
End Class
