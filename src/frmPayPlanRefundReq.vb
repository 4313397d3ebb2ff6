' Shows the logged-in user's refund request for the usage-period fee and decides whether it can go
' ahead. On load, the form fills the bank list, reads the fee, the expiry date and the identity
' data into fields, picks one qualifying payment, and then computes eligibility and the amount.
' update_status only reads fields set by update_money and update_payment, so those two must run
' first. The OK button inserts the refund request and moves the expiry date back. The bank check
' verifies the account holder before an account refund is allowed.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmPayPlanRefundReq
    ''' <summary>
    ''' Monthly usage fee, charged once for each used month when the refund is computed.
    ''' </summary>
    Dim intBasePrice As Integer = 0
    ''' <summary>
    ''' Current expiry of the usage period; refunds are refused when it is less than 30 days away.
    ''' </summary>
    Dim dtpLimitDate As Date = Now
    ''' <summary>
    ''' Expiry date to store after the refund: now for 7-day refunds, otherwise the payment date
    ''' plus the used months.
    ''' </summary>
    Dim dtpNewLimitDate As Date = Now
    ''' <summary>
    ''' Verified real name; it stays empty unless the name-auth flag is set, and it is one of three
    ''' names an account holder may match.
    ''' </summary>
    Dim strRealName As String = ""
    Dim strOwnerName As String = ""
    ''' <summary>
    ''' Whether business information is registered; account refunds need it, with one exception in
    ''' update_status.
    ''' </summary>
    Dim blnCompanyTF As Boolean = False
    ''' <summary>
    ''' Amount of the selected payment; zero means no qualifying payment was found, and
    ''' update_status then blocks the refund.
    ''' </summary>
    Dim intPayPrice As Integer = 0
    Dim dtpPayDate As Date = Now
    ''' <summary>
    ''' Today with the time cut off, because the formatted string is converted back to a Date.
    ''' </summary>
    Dim dtpNowDate As Date = Now.ToString("yyyy-MM-dd")
    Dim intServicePrice As Integer = 0
    Dim intDeductPrice As Integer = 0
    Dim intRefundPrice As Integer = 0
    ''' <summary>
    ''' Account holder name, set only after a successful holder check; otherwise it is sent empty.
    ''' </summary>
    Dim strRefundBankOwner As String = ""
    Dim strRefundMethod As String = ""
    Dim strOid As String = ""
    Dim strTid As String = ""
    Private Sub frmPaySmsRefundReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 은행 콤보 설정
        RcCombo.fnSetComboBank(cboBankName, "은행 선택")
        ' 금액 정보 표시
        update_money()
        ' 결제 정보 조회
        update_payment()
        ' 환불 가능 여부
        update_status()
    End Sub

    ''' <summary>
    ''' Loads the fee, the expiry date, the real name and the business data from three procedures.
    ''' If a query returns several rows, the values of the last row are kept.
    ''' </summary>
    Private Sub update_money()
        Try
            ' 이용 정보 조회
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each drRow As DataRow In dt.Rows
                    ' 이용료
                    intBasePrice = drRow("BasePrice")
                    ' 이용기간
                    dtpLimitDate = RcUserLib.fnFormatDate(drRow("LimitDate"))
                    txtLimitDate.Text = RcUserLib.fnFormatDate(dtpLimitDate)
                Next
            End If

            ' 실명 조회
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_NAMEAUTH_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' 실명인증 여부
                    If dr("NameAuthTF") Then
                        strRealName = dr("RealName").ToString
                    End If
                Next
            End If

            ' 사업자 정보 조회
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_COMPANYINFO_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strOwnerName = dr("OwnerName").ToString
                    blnCompanyTF = dr("CompanyTF")
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first returned row that is paid, has pay division "limitdate" and has a positive
    ''' price, then stops. From it the method sets the payment fields, the display method and the
    ''' refund route (payment cancel or account refund). The route then enables or disables the bank
    ''' inputs.
    ''' </summary>
    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(1, "CO_CALROFEN..CS_PAY_SELECT", New SqlParameter() {
                                                 New SqlParameter("@ProjectKey", 15) _
                                                 , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                 , New SqlParameter("@PayTF", 1) _
                                                 , New SqlParameter("@CancelTF", 0) _
                                                 , New SqlParameter("@StartDate", Now.AddYears(-36)) _
                                                 , New SqlParameter("@EndDate", Now) _
                                                 }
                    )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    If CBool(dr("PayTF")) And dr("PayDiv").ToString = "limitdate" And CInt(dr("PayPrice")) > 0 Then
                        ' 총 결제 금액
                        intPayPrice = dr("PayPrice")

                        ' 결제 일자
                        dtpPayDate = RcUserLib.fnFormatDate(dr("PayDate"))

                        ' 서비스 금액
                        If dt.Columns.Contains("ServicePrice") Then
                            intServicePrice = dr("ServicePrice")
                        End If

                        ' 결제 금액
                        txtPayPrice.Text = RcUserLib.fnFormatComma(intPayPrice) & "원"

                        '환불 방법
                        strRefundMethod = dr("PayMethod").ToString
                        ' An empty pay method is treated as a bank deposit, which falls to Case
                        ' Else and so becomes an account refund.
                        If strRefundMethod.Length = 0 Then
                            strRefundMethod = "무통장"

                        End If
                        Select Case strRefundMethod
                            Case "SC0010"
                                txtPayMethod.Text = "신용카드"
                                txtRefundMethod.Text = "결제 취소"
                            Case "간편결제"
                                txtPayMethod.Text = "간편결제"
                                txtRefundMethod.Text = "결제 취소"
                            Case "SC0030"
                                ' 계좌이체
                                txtPayMethod.Text = "계좌이체"
                                ' Account transfers made within the last 180 days can be
                                ' cancelled; older ones must be refunded to an account.
                                If dtpPayDate > Now.AddDays(-180) Then
                                    ' 현금영수증 발행 180일 이내
                                    txtRefundMethod.Text = "결제 취소"
                                Else
                                    ' 현금영수증 발행 180일 지남
                                    txtRefundMethod.Text = "계좌 환불"
                                End If
                            Case "SC0040"
                                txtPayMethod.Text = "가상계좌"
                                txtRefundMethod.Text = "계좌 환불"
                            Case "SC0060"
                                txtPayMethod.Text = "휴대폰"
                                txtRefundMethod.Text = "계좌 환불"
                            Case Else
                                txtPayMethod.Text = dr("PayMethod").ToString
                                txtRefundMethod.Text = "계좌 환불"
                        End Select

                        ' 환불 계좌 컨트롤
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

                        ' 거래 번호
                        strOid = dr("oid")
                        strTid = dr("tid")
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Runs the checks in order and keeps the first failure message: the expiry must be 30 or more
    ''' days away, a payment must exist, and business info is needed for account refunds. If they
    ''' all pass, it computes the deduction, the new expiry and the refund, and a zero refund also
    ''' fails. The result enables or disables the refund panel and the OK button.
    ''' </summary>
    Private Sub update_status()
        Dim blnStatus As Boolean = True
        Dim strDeductMsg As String = ""
        Dim strUsedTerm As String = ""
        ' 남은 이용기간이 오늘 기준 30일 미만이면 환불 불가능
        If dtpLimitDate < dtpNowDate.AddDays(30) Then
            blnStatus = False
            strDeductMsg = "환불 불가 기간입니다."
        End If
        If blnStatus And intPayPrice = 0 Then
            blnStatus = False
            strDeductMsg = "환불 가능한 거래가 없습니다."
        End If
        ' 계좌 환불시 사업자 정보 확인
        If blnStatus Then
            If txtRefundMethod.Text = "계좌 환불" And blnCompanyTF = False Then
                ' 세금계산서 발행을 위한 사업자 정보 입력 확인하여 주세요
                If strRefundMethod = "SC0040" And dtpPayDate > Now.AddDays(-7) Then
                Else
                    ' 가상계좌 결제 후 7일 이내인 경우는 사업자 정보를 입력하지 않았더라도 환불에 문제없도록 예외처리
                    blnStatus = False
                    strDeductMsg = "환불 세금계산서 발행을 위한 사업자 정보를 입력해 주세요."
                End If
            End If
        End If
        If blnStatus Then
            ' 결제일자 기준 7일 이내이면 환불금액 전액
            If dtpPayDate > Now.AddDays(-7) Then
                ' 1주일내 환불. 서비스 만 차감
                If intServicePrice > 0 Then
                    strUsedTerm = "7일내"
                    intDeductPrice = intServicePrice
                    RcCommentLabel1.fnSetText = "환불 금액 = 결제 금액 - 서비스 또는 사은품"
                Else
                    strUsedTerm = "7일내"
                    intDeductPrice = 0
                    RcCommentLabel1.fnSetText = "결제 후 7일내 환불시 전액 환불됩니다."
                End If
                dtpNewLimitDate = Now
            Else
                ' 1주일 이상. 사용 개월 수만큼 이용료 차감
                Dim intUsedMonth As Integer = DateDiff(DateInterval.Month, dtpPayDate, CDate(Now.ToString("yyyy-MM-dd"))) + 1
                If intServicePrice > 0 Then
                    strUsedTerm = intUsedMonth & "개월"
                    intDeductPrice = (intBasePrice * intUsedMonth) + intServicePrice
                    RcCommentLabel1.fnSetText = "환불 금액 = 결제 금액 - (이용료 × 사용 기간) - 서비스 또는 사은품"
                Else
                    strUsedTerm = intUsedMonth & "개월"
                    intDeductPrice = intBasePrice * intUsedMonth
                    RcCommentLabel1.fnSetText = "환불 금액 = 결제 금액 - (이용료 × 사용 기간)"
                End If
                ' The usage period is cut back to the end of the last month already charged.
                dtpNewLimitDate = dtpPayDate.AddMonths(intUsedMonth)
            End If
            txtNewLimitDate.Text = RcUserLib.fnFormatDate(dtpNewLimitDate)
            ' 사용기간 계산 후 표시
            txtUsedTerm.Text = strUsedTerm
            ' 차감금액 표시
            txtDeductPrice.Text = RcUserLib.fnFormatComma(intDeductPrice)
            ' 환불금액 계산 후 표시
            intRefundPrice = intPayPrice - intDeductPrice
            ' The refund is clamped at 0 when the deduction is larger than the payment.
            If intRefundPrice < 0 Then
                intRefundPrice = 0
            End If
            txtRefundPrice.Text = RcUserLib.fnFormatComma(intRefundPrice)
            If intRefundPrice = 0 Then
                blnStatus = False
                strDeductMsg = "환불 금액이 없습니다."
            End If
        End If
        If blnStatus Then
            ' 환불 가능합니다.
            txtRefundStatus.Text = "환불 가능"
            txtRefundStatus.ForeColor = Color.MediumSeaGreen
            ' 환불 버튼 활성화
            pnlSaveChildFund.Enabled = True
            btnOk.Enabled = True
        Else
            ' 환불 사유를 표시하고 환불 버튼 비활성화
            txtRefundStatus.Text = strDeductMsg
            txtRefundStatus.ForeColor = Color.OrangeRed
            pnlSaveChildFund.Enabled = False
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checks, in order, the amount (above 1,000 and no more than the payment), bank verification
    ''' for account refunds, and the user's confirmation. Then it inserts the refund request. Only
    ''' if that returns a positive result does it shorten the usage period, log the work and show a
    ''' message. The admin push is sent only when the period update also returns a positive result.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If intRefundPrice = 0 Then
            ShowMsg("환불가능한 금액이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf intRefundPrice <= 1000 Then
            ShowMsg("환불 금액이 1,000원 이하일 경우 환불이 불가합니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf intRefundPrice > intPayPrice Then
            ShowMsg("환불 금액이 최종 결제 금액보다 큽니다. 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf txtRefundMethod.Text = "계좌 환불" And btnBankConfirm.Enabled = True Then
            ShowMsg("환불 받으실 계좌번호를 확인하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            If ShowMsg("정말로 환불을 진행하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intResult As Integer = 0
            intResult = DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_REFUNDREQ_INSERT", New SqlParameter() { _
                                                   New SqlParameter("@ProjectKey", 15) _
                                                   , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                                   , New SqlParameter("@CompanyTitle", VARS_LOGIN_COMPANY_TITLE) _
                                                   , New SqlParameter("@UserName", VARS_LOGIN_USER_NAME) _
                                                   , New SqlParameter("@RefundDiv", "limitdate") _
                                                   , New SqlParameter("@SmsPrice", intPayPrice) _
                                                   , New SqlParameter("@PayPrice", intPayPrice) _
                                                   , New SqlParameter("@PayMethod", txtPayMethod.Text) _
                                                   , New SqlParameter("@PayDate", dtpPayDate) _
                                                   , New SqlParameter("@PayOid", strOid) _
                                                   , New SqlParameter("@PayTid", strTid) _
                                                   , New SqlParameter("@DeductPrice", intDeductPrice) _
                                                   , New SqlParameter("@RefundPrice", intRefundPrice) _
                                                   , New SqlParameter("@RefundMethod", txtRefundMethod.Text) _
                                                   , New SqlParameter("@RefundBankName", cboBankName.fnGetSelectedCode) _
                                                   , New SqlParameter("@RefundAccountNumber", txtAccountNumber.Text) _
                                                   , New SqlParameter("@RefundBankOwner", strRefundBankOwner) _
                                                   })
            If intResult > 0 Then
                ' 이용기간 테이블에 환불 후 날짜 반영
                Dim intResult2 As Integer = 0
                intResult2 = DBCONN.fnGetExecProcScalar(0, "CS_USER_USERINFO_UPDATE_REFUND", New SqlParameter() { _
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                               , New SqlParameter("@LimitDate", dtpNewLimitDate) _
                                                           })


                ' 작업로그 남김
                fnAddWorking(WORK_RUN, "이용료 환불 요청", 0, 0, 0, 0, False)
                ShowMsg("환불 요청이 완료되었습니다. 환불 처리는 영업일 기준 2~3일 소요됩니다. 감사합니다.", MsgBoxStyle.Information)

                ' 관리자에게 알림 보냄
                If intResult2 > 0 Then
                    Dim strTitle As String = "이용료 환불"
                    Dim strContent As String = VARS_LOGIN_USER_NAME & "님께서 이용료 " & RcUserLib.fnFormatComma(intRefundPrice) & "원 환불을 신청하였습니다."
                    Dim objTrans As New Dictionary(Of String, String)
                    objTrans.Add("msgType", "userinfo")
                    objTrans.Add("projectKey", 15.ToString)
                    objTrans.Add("userKey", VARS_LOGIN_USER_KEY.ToString)
                    objTrans.Add("etcKey", "0")
                    RcSms.fnPushSendAdmin("01012345678", strTitle, strContent, objTrans)
                End If
                ' Setting DialogResult closes the modal form and tells the caller the request was
                ' filed.
                Me.DialogResult = DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checks that a bank is selected and an account number is entered. It then sends the bank
    ''' code, the account number and an MD5 hash of a fixed prefix plus both values to the external
    ''' holder-lookup service. The reply's first two characters are the status and the rest is the
    ''' holder name or an error message.
    ''' </summary>
    Private Sub btnBankConfirm_Click(sender As Object, e As EventArgs) Handles btnBankConfirm.Click
        If cboBankName.fnGetSelectedKey = 0 Then
            ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtAccountNumber.Text.Length = 0 Then
            ShowMsg("계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim strRet As String = ""
        Dim strMessage As String = ""

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The second code of the selected bank item is the code the lookup service uses; banks
            ' without it cannot be checked.
            Dim strMnrcvBnkCd As String = cboBankName.fnGetSelectedRcCode.fnCode(1)
            If strMnrcvBnkCd.Length = 0 Then
                ShowMsg("예금주를 조회할 수 없는 은행입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim strHash As String = RcUserLib.fnGetMD5("YOUR_HASH_SALT" & strMnrcvBnkCd & txtAccountNumber.Text)
            Dim strResult As String = RcUserLib.fnHttpWebReq("http://vendor.example/kb/getBankingName.aspx?mnrcvBnkCd=" & Uri.EscapeDataString(strMnrcvBnkCd) &
             "&mnrcvAcno=" & Uri.EscapeDataString(txtAccountNumber.Text) &
             "&hash=" & strHash, "", "POST", "UTF-8", ""
             )
            ' If the request or the Substring call throws, strRet stays empty, so the failure
            ' branch below runs.
            strRet = strResult.Substring(0, 2)
            strMessage = strResult.Substring(2)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        If strRet.Equals("OK") Then
            ' The holder must match the login user name, the verified real name or the business
            ' owner name. On a match, the inputs are locked so the verified account cannot be
            ' changed before submitting.
            If strMessage = VARS_LOGIN_USER_NAME Or strMessage = strRealName Or strMessage = strOwnerName Then
                strRefundBankOwner = strMessage
                ShowMsg("예금주 확인이 완료되었습니다.", MsgBoxStyle.Information)
                cboBankName.Enabled = False
                txtAccountNumber.Enabled = False
                btnBankConfirm.Enabled = False
            Else
                ShowMsg(strRealName & "님의 계좌로만 환불 가능합니다.", MsgBoxStyle.Exclamation)
            End If
        Else
            ShowMsg(strMessage, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnRefundPolicy_Click(sender As Object, e As EventArgs) Handles btnRefundPolicy.Click
        RcUserLib.fnShowWebPage("https://www.vendor.example/doc_refund.aspx")
    End Sub
End Class
