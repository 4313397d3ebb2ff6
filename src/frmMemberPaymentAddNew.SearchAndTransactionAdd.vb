' Handles the product search of the member payment dialog and the database writes that record a
' payment. Keyword, button and type-filter searches all lead to update_product, while a scanned
' barcode leads to MenuClick with the looked-up product row. The write helpers read shared form
' fields such as intMemberKey, intCouponKey, intCouponNumberKey, intReserveKey, intProductType,
' arrSelected, dt and innoRes, so these must be set before the helpers run. sbPayment and
' sbPointUse take a transaction key and attach it to every payment and point row they write.
' fnInnoPayReq and fnInnoCashReq store their response in innoRes, which sbTransactionAdd later
' reads for the moid. Each helper reports its own exceptions through fnErrorReport and restores
' the default cursor instead of rethrowing.
Imports System.Threading
Imports RiverControl

Partial Public Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog

    ''' <summary>
    ''' While the keyword box has focus, Enter runs the keyword search instead of the OK button; the
    ''' Leave handler below hands Enter back to btnOk, so the two handlers must stay paired.
    ''' </summary>
    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        Me.AcceptButton = btnKeywordSearch
    End Sub

    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub

    ''' <summary>
    ''' Pressing Enter in the box and clicking the search button both go through update_product, so
    ''' the search logic lives in one place.
    ''' </summary>
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        update_product()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_product()
    End Sub

    ''' <summary>
    ''' Opens the product-add dialog with 0 as its argument and reloads the product list only when
    ''' that dialog returns OK, so cancelling leaves the current list untouched; Using disposes the
    ''' dialog either way.
    ''' </summary>
    Private Sub btnConfigProductAdd_Click(sender As Object, e As EventArgs) Handles btnConfigProductAdd.Click
        Try
            Using frmPa = New frmProductAdd(0)
                If frmPa.ShowDialog() = DialogResult.OK Then
                    update_product()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one transaction header through CS_TRANSANCTION_INSERT and returns the procedure's
    ''' scalar result; on an exception the error is reported and 0 is returned. PayPrice is sent as
    ''' the sum of cash and credit, e.g. 30000 cash and 20000 credit give 50000.
    ''' </summary>
    Private Function sbTransactionAdd(TransactionTitle As String, PayCash As Integer, PayCredit As Integer, PayBank As String, CreditInstall As Integer) As Integer
        Dim intRet As Integer = 0
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The moid is sent only when both inno and innoRes exist; innoRes is assigned by
            ' fnInnoPayReq and fnInnoCashReq below, and without it an empty string is passed.
            Dim strMoid As String = ""
            If inno IsNot Nothing Then
                If innoRes IsNot Nothing Then
                    strMoid = innoRes.moid
                End If
            End If
            ' The shop key comes from the current selection in cboShopKey and the reserve key from
            ' the field intReserveKey, so both must reflect the user's choice before this runs.
            intRet = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSANCTION_INSERT",
                                                New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New Data.SqlClient.SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey),
                                                New Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New Data.SqlClient.SqlParameter("@TransactionTitle", TransactionTitle),
                                                New Data.SqlClient.SqlParameter("@PayPrice", PayCash + PayCredit),
                                                New Data.SqlClient.SqlParameter("@PayCash", PayCash),
                                                New Data.SqlClient.SqlParameter("@PayCredit", PayCredit),
                                                New Data.SqlClient.SqlParameter("@PayBank", PayBank),
                                                New Data.SqlClient.SqlParameter("@CreditInstall", CreditInstall),
                                                New Data.SqlClient.SqlParameter("@InnoPayMoid", strMoid),
                                                New Data.SqlClient.SqlParameter("@ReserveKey", intReserveKey))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        Return intRet
    End Function

    ''' <summary>
    ''' Marks the coupon given by the fields intCouponKey and intCouponNumberKey as used; the scalar
    ''' result is discarded and errors are only reported, so the caller gets no signal of failure.
    ''' </summary>
    Private Sub sbCouponUse()
        Try
            Me.Cursor = Cursors.WaitCursor
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_COUPON_UPDATE_USE",
                                       New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New Data.SqlClient.SqlParameter("@CouponKey", intCouponKey),
                                       New Data.SqlClient.SqlParameter("@CouponNumberKey", intCouponNumberKey))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Passes the member and the paid amount to CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON; as in
    ''' sbCouponUse, the result is ignored and failures are only reported.
    ''' </summary>
    Private Sub sbCouponPublish(intPricePay As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON",
                                       New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                       New Data.SqlClient.SqlParameter("@PayPrice", intPricePay))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Records point movement for one transaction: spent points become a negative row and deposited
    ''' points a positive row, and a successful deposit may be followed by a notification whose
    ''' channel is chosen by VARS_APP_POINT.VARS_APP_CONN_TYPE. A zero amount skips its insert, so a
    ''' payment with no points writes nothing here.
    ''' </summary>
    Private Sub sbPointUse(intTransactionKey As Integer, strProductTitle As String, intPayPoint As Integer, intDepositPoint As Integer, dtpRegDate As Date, blnPointReqTF As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Example: 1500 points spent are stored as MemberPoint -1500 with the same title and
            ' transaction key as the deposit row would get.
            If intPayPoint <> 0 Then
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                           New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New Data.SqlClient.SqlParameter("@PointKey", 0),
                                           New Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                           New Data.SqlClient.SqlParameter("@MemberPoint", intPayPoint * -1),
                                           New Data.SqlClient.SqlParameter("@PointDepositTitle", strProductTitle),
                                           New Data.SqlClient.SqlParameter("@TransactionKey", intTransactionKey),
                                           New Data.SqlClient.SqlParameter("@SendSmsTF", True))
            End If
            ' The deposit uses the select variant because its result set carries Result and
            ' MemberPointSum, which drive the notification below; it also passes dtpRegDate, which
            ' the spend row does not. The shared field dt is overwritten here.
            If intDepositPoint <> 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                                New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New Data.SqlClient.SqlParameter("@PointKey", 0),
                                                New Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New Data.SqlClient.SqlParameter("@MemberPoint", intDepositPoint),
                                                New Data.SqlClient.SqlParameter("@PointDepositTitle", strProductTitle),
                                                New Data.SqlClient.SqlParameter("@TransactionKey", intTransactionKey),
                                                New Data.SqlClient.SqlParameter("@RegDate", dtpRegDate),
                                                New Data.SqlClient.SqlParameter("@SendSmsTF", True))
                Dim intResult As Integer = 0
                Dim intMemberPointSum As Integer = 0
                ' If several rows come back, the loop keeps the values of the last one; with no
                ' rows both stay 0 and no notification is sent.
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        intResult = dr("Result")
                        intMemberPointSum = dr("MemberPointSum")
                    Next
                End If
                '포인트적립요청 전송
                If intResult > 0 Then
                    If VARS_APP_POINT.VARS_APP_USE_TF Then
                        ' Connection type 1 sends the result through rcFcm to the single
                        ' registration id VARS_LOGIN_USER_REGID_POINT; type 2 goes through the
                        ' owning main window; any other type sends nothing.
                        If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                            Dim rcFcm = New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                            Dim listArr As List(Of String) = New List(Of String)
                            Dim dicArr As Dictionary(Of String, String) = New Dictionary(Of String, String)
                            listArr.Add(VARS.VARS_LOGIN_USER_REGID_POINT)
                            dicArr.Add("MsgType", "PointRes")
                            dicArr.Add("UserKey", VARS.VARS_LOGIN_USER_KEY.ToString)
                            dicArr.Add("PointTitle", strProductTitle)
                            ' The integer values are converted to strings on Add because the
                            ' dictionary holds strings.
                            dicArr.Add("MemberPoint", intDepositPoint)
                            dicArr.Add("MemberPointSum", intMemberPointSum)
                            Dim strNotificationMsg As String = "포인트적립완료"
                            Dim strReturn As String = rcFcm.SendData(listArr, "비타민CRM포인트", strNotificationMsg, dicArr)
                            ' SendData signals success with an empty string; any other text is
                            ' shown to the user as the failure reason.
                            If strReturn.Length <> 0 Then
                                FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & strReturn & ")", MsgBoxStyle.Exclamation)
                            End If
                        ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                            ' Me.Owner must be a frmMainMdi5, otherwise DirectCast throws and the
                            ' outer Catch reports it. A positive return means sent, -1 gets its
                            ' own failure message and any other value a generic one.
                            Dim intRet2 As Integer = DirectCast(Me.Owner, frmMainMdi5).sbBroadcastToPointRes(intDepositPoint, intMemberPointSum)
                            If intRet2 > 0 Then
                                FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 결과가 전송되었습니다.", MsgBoxStyle.Information)
                            ElseIf intRet2 = -1 Then
                                FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbCrLf & "(비타민CRM 포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                            Else
                                FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbCrLf & "(기타 사유)", MsgBoxStyle.Exclamation)
                            End If
                        End If
                    End If
                End If
            End If
            ' Runs regardless of the inserts above: only when intMemberKey is -1 and blnPointReqTF
            ' is set, a request (MsgType PointReq rather than PointRes) is sent, with cash and
            ' credit fixed at 0 and an empty memo. Unlike the deposit branch, this path does not
            ' check VARS_APP_USE_TF.
            If intMemberKey = -1 Then
                If blnPointReqTF Then
                    If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                        Dim rcFcm = New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                        Dim listArr As List(Of String) = New List(Of String)
                        Dim dicArr As Dictionary(Of String, String) = New Dictionary(Of String, String)
                        listArr.Add(VARS.VARS_LOGIN_USER_REGID_POINT)
                        dicArr.Add("MsgType", "PointReq")
                        dicArr.Add("UserKey", VARS.VARS_LOGIN_USER_KEY.ToString)
                        dicArr.Add("PointTitle", strProductTitle)
                        dicArr.Add("PayCash", 0)
                        dicArr.Add("PayCredit", 0)
                        dicArr.Add("MemberPoint", intDepositPoint)
                        dicArr.Add("EtcMemo", "")
                        Dim strNotificationMsg As String = RcUserLib.fnFormatComma(intDepositPoint) & "포인트를 적립합니다."
                        Dim strReturn As String = rcFcm.SendData(listArr, "비타민CRM포인트", strNotificationMsg, dicArr)
                        If strReturn.Length = 0 Then
                            FUNC_MSGBOX.ShowMsg("포인트적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & strReturn & ")", MsgBoxStyle.Exclamation)
                        End If
                    ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                        ' Same return convention as the result broadcast above: positive means
                        ' sent, while -1 and other values show different failure messages.
                        Dim intRet As Integer = DirectCast(Me.Owner, frmMainMdi5).sbBroadcastToPointReq(strProductTitle, 0, 0, intDepositPoint, "")
                        If intRet > 0 Then
                            FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        ElseIf intRet = -1 Then
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(비타민CRM포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                        Else
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(기타 사유)", MsgBoxStyle.Exclamation)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes one CS_MEMBER_PAYMENT_INSERT row per item in arrSelected, all sharing the transaction
    ''' key, payment method, dates, receipt flags and coupon keys passed in. intPointPrice is the
    ''' point total to apply and is used up item by item in list order, so earlier items absorb
    ''' points first.
    ''' </summary>
    Private Sub sbPayment(intTransactionKey As Integer, intKsCatKey As Integer, intPointPrice As Integer, strPayMethod As String, strBankName As String, intCreditInstall As Integer, dtpSellDate As Date, dtpPayDate As Date, chkCashReceiptTF As Boolean, chkTaxReceiptTF As Boolean, chkCashCreditTF As Boolean, strPaymentUserName As String, strEReceiptCode As String, strMemo As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' These are set for each item from the product DataRow in fnCode(0), or to 0 for an
            ' item without a row.
            Dim intProductKey, intProductType As Integer
            Dim intLimitMonth, intLimitDay As Integer
            Dim intPayPoint, intPayPrice As Integer
            Dim dtpLimitDate As Date = dtpSellDate
            Dim intSuccessCount As Integer = 0
            Dim intFailCount As Integer = 0
            For Each objSelected As RcCode In arrSelected
                intPayPoint = 0
                ' Resetting per item keeps one item's validity date from carrying into the next.
                dtpLimitDate = dtpSellDate
                If objSelected.fnCode(0) Is Nothing Then
                    intProductKey = 0
                    intProductType = 0
                    intLimitMonth = 0
                    intLimitDay = 0
                    ' Price is fnCode(3) (sent as PayCount) times fnCode(4), minus fnCode(5)
                    ' (SalePrice) and fnCode(6) (UnPayPrice), e.g. 2 × 10000 − 1000 − 500 = 18500.
                    intPayPrice = (objSelected.fnCode(4) * objSelected.fnCode(3)) - objSelected.fnCode(5) - objSelected.fnCode(6)
                Else
                    Dim dr As DataRow = objSelected.fnCode(0)
                    intProductKey = dr("ProductKey")
                    intProductType = dr("ProductType")
                    intLimitMonth = dr("LimitMonth")
                    intLimitDay = dr("LimitDay")
                    intPayPrice = (objSelected.fnCode(4) * objSelected.fnCode(3)) - objSelected.fnCode(5) - objSelected.fnCode(6)
                End If

                '이용권 사용 로직
                If intPayPrice > 0 And intPointPrice > 0 Then
                    ' Points cover as much of the item as they can. With 30000 points left, an
                    ' 18500 item gets PayPoint 18500, PayPrice 0 and leaves 11500; a following
                    ' 8000 item then takes 8000 points, leaving 3500 for any later item. With 5000
                    ' points left, an 18500 item gets PayPoint 5000 and PayPrice 13500.
                    If intPayPrice >= intPointPrice Then
                        intPayPrice = intPayPrice - intPointPrice
                        intPayPoint = intPointPrice
                        intPointPrice = 0
                    Else
                        intPayPoint = intPayPrice
                        intPointPrice = intPointPrice - intPayPrice
                        intPayPrice = 0
                    End If
                End If

                '유효기간 개월 setting
                If intLimitMonth > 0 Or intLimitDay > 0 Then
                    ' Months are added before days, and AddMonths clamps to the month's last day:
                    ' a sell date of 31 January with 1 month and 10 days gives 28 February plus
                    ' 10, i.e. 10 March in a non-leap year. With both limits 0 the limit date
                    ' equals the sell date.
                    dtpLimitDate = dtpSellDate.AddMonths(intLimitMonth).AddDays(intLimitDay)
                End If

                ' Each item is inserted inside its own Try. A failing insert raises intFailCount
                ' and a thrown error is reported, the remaining items are still inserted, and rows
                ' already written stay.
                Try

                    ' Success is a scalar above zero after CInt; zero or a negative value counts
                    ' as a failure with no error report. StartDate is the sell date, and
                    ' RemainCount and RemainTime are written as 0.
                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT",
                                               New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                               New Data.SqlClient.SqlParameter("@PaymentKey", 0),
                                               New Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                               New Data.SqlClient.SqlParameter("@ProductKey", intProductKey),
                                               New Data.SqlClient.SqlParameter("@ProductName", objSelected.fnCode(1)),
                                               New Data.SqlClient.SqlParameter("@OptionName", objSelected.fnCode(2)),
                                               New Data.SqlClient.SqlParameter("@ProductType", intProductType),
                                               New Data.SqlClient.SqlParameter("@PayCount", objSelected.fnCode(3)),
                                               New Data.SqlClient.SqlParameter("@SalePrice", objSelected.fnCode(5)),
                                               New Data.SqlClient.SqlParameter("@PayPoint", intPayPoint),
                                               New Data.SqlClient.SqlParameter("@PayPrice", intPayPrice),
                                               New Data.SqlClient.SqlParameter("@UnPayPrice", objSelected.fnCode(6)),
                                               New Data.SqlClient.SqlParameter("@PayMethod", strPayMethod),
                                               New Data.SqlClient.SqlParameter("@PayBank", strBankName),
                                               New Data.SqlClient.SqlParameter("@CreditInstall", intCreditInstall),
                                               New Data.SqlClient.SqlParameter("@EtcMemo", strMemo),
                                               New Data.SqlClient.SqlParameter("@SellDate", dtpSellDate),
                                               New Data.SqlClient.SqlParameter("@PayDate", dtpPayDate),
                                               New Data.SqlClient.SqlParameter("@StartDate", dtpSellDate),
                                               New Data.SqlClient.SqlParameter("@LimitDate", dtpLimitDate),
                                               New Data.SqlClient.SqlParameter("@RemainCount", 0),
                                               New Data.SqlClient.SqlParameter("@RemainTime", 0),
                                               New Data.SqlClient.SqlParameter("@CashReceiptTF", chkCashReceiptTF),
                                               New Data.SqlClient.SqlParameter("@TaxReceiptTF", chkTaxReceiptTF),
                                               New Data.SqlClient.SqlParameter("@CashCreditTF", chkCashCreditTF),
                                               New Data.SqlClient.SqlParameter("@PaymentUserName", strPaymentUserName),
                                               New Data.SqlClient.SqlParameter("@CouponKey", intCouponKey),
                                               New Data.SqlClient.SqlParameter("@CouponNumberKey", intCouponNumberKey),
                                               New Data.SqlClient.SqlParameter("@eReceiptCode", strEReceiptCode),
                                               New Data.SqlClient.SqlParameter("@KsCatKey", intKsCatKey),
                                               New Data.SqlClient.SqlParameter("@TransactionKey", intTransactionKey))) > 0 Then
                        intSuccessCount += 1
                    Else
                        intFailCount += 1
                    End If

                Catch ex As Exception
                    intFailCount += 1
                    fnErrorReport(Me.Text, ex)
                End Try
            Next
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Hands a summary of the payment to CS_MEMBER_PAYMENT_INSERT_SMS, and only when the side
    ''' member panel reports SMS sending as enabled.
    ''' </summary>
    Private Sub sbSmsSend(strProductName As String, dtpPayDate As Date, intPayPrice As Integer, intDepositPoint As Integer, eReceiptCode As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            If UcSideMemberInfo1.fnGetSmsSendTF Then
                Dim strProductNameAll As String = ""
                Dim blnTypeRentTF As Boolean = False
                For Each objSelected As RcCode In arrSelected
                    ' Items without a product row still add their name but are skipped in the type
                    ' check, so they never set blnTypeRentTF; one item with ProductType 4 is
                    ' enough to set it.
                    strProductNameAll = strProductNameAll & objSelected.fnCode(1) & ", "
                    If Not objSelected.fnCode(0) Is Nothing Then
                        If DirectCast(objSelected.fnCode(0), DataRow)("ProductType") = 4 Then        'ProductType = 일회성
                            blnTypeRentTF = True
                        End If
                    End If
                Next
                ' The joined names end in ", ": "A, B, " is trimmed to "A, B," and TrimEnd removes
                ' the last comma, giving "A, B".
                strProductNameAll = strProductNameAll.Trim.TrimEnd(","c)
                ' ProductType here is the form field intProductType set by the type buttons, not a
                ' per-item value.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_SMS",
                                           New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                           New Data.SqlClient.SqlParameter("@ProductName", strProductName),
                                           New Data.SqlClient.SqlParameter("@ProductNameAll", strProductNameAll),
                                           New Data.SqlClient.SqlParameter("@ProductType", intProductType),
                                           New Data.SqlClient.SqlParameter("@TypeRentTF", blnTypeRentTF),
                                           New Data.SqlClient.SqlParameter("@PayDate", dtpPayDate),
                                           New Data.SqlClient.SqlParameter("@PayPrice", intPayPrice),
                                           New Data.SqlClient.SqlParameter("@DepositPoint", intDepositPoint),
                                           New Data.SqlClient.SqlParameter("@eReceiptCode", eReceiptCode))
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sends an SMS payment request through inno and keeps the response in innoRes. Result code
    ''' "0000" counts as accepted: with the cash-credit option of frmPayMethod the payment goes
    ''' straight to sbPayProcess; otherwise the waiting panel is filled from the response, covers
    ''' the form, and TimerInnoPay is started. A false result or another code only shows a message.
    ''' </summary>
    Private Sub fnInnoPayReq()
        Try
            Me.Cursor = Cursors.WaitCursor
            innoRes = inno.fnSmsPayReq()
            If innoRes.result Then
                If innoRes.resultCode = "0000" Then
                    If frmPayMethod.fnGetCashCreditTF() Then
                        Call sbPayProcess("", 0)
                    Else
                        ' The shown amount is amt plus dutyFreeAmt, both converted with CInt, e.g.
                        ' "9000" and "1000" give 10000 before fnFormatComma formats it.
                        txtInnoPayProduct.Text = innoRes.goodsName & " " & RcUserLib.fnFormatComma(CInt(innoRes.amt) + CInt(innoRes.dutyFreeAmt)) & "원"
                        lblInnoPayMessage.Text = "[" & innoRes.buyerTel & "] 휴대폰으로 전송된 문자 메시지를 통하여 결제를 진행해 주세요."
                        lblPayExpDate.Text = innoRes.payExpDate & "까지 결제를 완료하여 주세요."
                        ' The order URL is kept in the button's Tag for that button to use.
                        btnInnoPayUrl.Tag = innoRes.orderUrl
                        ' Dock Fill plus BringToFront makes the panel cover the rest of the dialog
                        ' while the payment is pending.
                        pnlProcessingInnoPay.Dock = DockStyle.Fill
                        pnlProcessingInnoPay.Visible = True
                        pnlProcessingInnoPay.BringToFront()
                        TimerInnoPay.Start()
                    End If
                Else
                    FUNC_MSGBOX.ShowMsg(innoRes.resultMsg, MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("SMS 결제 요청을 할 수 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fnInnoPayReq for a cash receipt: the response replaces innoRes, and only a
    ''' true result with code "0000" continues to sbPayProcess with an empty string and 0; anything
    ''' else shows a message.
    ''' </summary>
    Private Sub fnInnoCashReq()
        Try
            Me.Cursor = Cursors.WaitCursor
            innoRes = inno.fnCashReceiptReq()
            If innoRes.result Then
                If innoRes.resultCode = "0000" Then
                    Call sbPayProcess("", 0)
                Else
                    FUNC_MSGBOX.ShowMsg(innoRes.resultMsg, MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("현금영수증을 처리할 수 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Types 0 and 4 show the group and product lists and reload products for the chosen type; type
    ''' 5 below swaps in the simple payment panel instead. Each handler turns on exactly one of the
    ''' three buttons.
    ''' </summary>
    Private Sub btnProductType0_Click(sender As Object, e As EventArgs) Handles btnProductType0.Click
        intProductType = 0
        btnProductType0.SetOnOff = True
        btnProductType4.SetOnOff = False
        btnProductType5.SetOnOff = False
        pnlGroupList.Visible = True
        pnlProductList.Visible = True
        pnlSimplePayment.Visible = False
        update_product()
    End Sub

    Private Sub btnProductType4_Click(sender As Object, e As EventArgs) Handles btnProductType4.Click
        intProductType = 4
        btnProductType0.SetOnOff = False
        btnProductType4.SetOnOff = True
        btnProductType5.SetOnOff = False
        pnlGroupList.Visible = True
        pnlProductList.Visible = True
        pnlSimplePayment.Visible = False
        update_product()
    End Sub

    ''' <summary>
    ''' intProductType becomes 5 without a reload, so the hidden product list keeps its previous
    ''' contents.
    ''' </summary>
    Private Sub btnProductType5_Click(sender As Object, e As EventArgs) Handles btnProductType5.Click
        intProductType = 5
        btnProductType0.SetOnOff = False
        btnProductType4.SetOnOff = False
        btnProductType5.SetOnOff = True
        pnlGroupList.Visible = False
        pnlProductList.Visible = False
        pnlSimplePayment.Visible = True
    End Sub

    '바코드 스캔
    Private Sub btnBarCodeSearch_Click(sender As Object, e As EventArgs) Handles btnBarCodeSearch.Click
        Try
            ' The dialog raises BardCodeScanned with a product key, and each scan is handled by
            ' update_product_barcode while the dialog is open.
            Using frmBar = New frmProductSearchBarcode
                AddHandler frmBar.BardCodeScanned, AddressOf update_product_barcode
                Call frmBar.ShowDialog()
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "sbCallBardCode")
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the scanned key with CS_USER_PRODUCT_SELECT and adds each returned row through
    ''' MenuClick, passing the row's name, price, point and option count plus 1, an empty string and
    ''' two zeros. An unknown key returns no rows and adds nothing; the result overwrites the shared
    ''' field dt.
    ''' </summary>
    Private Sub update_product_barcode(intSearchProductKey As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                            New Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New Data.SqlClient.SqlParameter("@ProductKey", intSearchProductKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    MenuClick(dr("ProductKey"),
                              dr,
                              dr("ProductName"),
                              "",
                              1,
                              dr("ProductPrice"),
                              0,
                              0,
                              dr("MemberPoint"),
                              dr("OptionCount"))
                Next
            End If
        Catch ex As Exception
            ' The third argument labels the report with the procedure name.
            fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


End Class
