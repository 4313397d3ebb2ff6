' Records a member's product sale from this form's buy list. It can first run a card or
' cash-receipt request through the ksnet object, then write the sale to the database and handle
' points, notifications and receipt printing. sbPaymentCheck loads the form state into ksnet,
' decides whether a terminal request is needed, and then calls sbPayProcess. It passes the card
' company text when the request returns one. The two methods share intKsCatKey: sbPaymentCheck
' sets it from the terminal result, and sbPayProcess uses it to pick the print path, the
' completion message and the @KsCatKey value.
Imports RiverControl
Imports RiverControl.RcCode
Imports RiverControl.RcUserLib
Imports RiverSchedule
Imports System.Data.SqlClient


Partial Public Class frmMemberPaymentAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Entry point for a payment. Every path that continues ends in sbPayProcess, except when the
    ''' terminal request returns nothing and the user answers No; then nothing is saved and the
    ''' processing panel is hidden.
    ''' </summary>
    Private Sub sbPaymentCheck()
        Try
            ' Reset so a key from an earlier attempt cannot reach the print, message and insert
            ' steps of this sale.
            intKsCatKey = 0

            ksnet.fnSetMemberKey = intMemberKey
            ksnet.fnSetListView(lvBuyList)
            ksnet.strPayUserName = fnGetComboTextValue(cboPaymentUserName)
            ' Point deposit and point use are sent only when their checkboxes are ticked;
            ' otherwise 0 goes to ksnet.
            ksnet.intPointDeposit = IIf(chkPointDepositTF.Checked, txtProductPoint.GetMoneyValue, 0)
            ksnet.intPointUse = IIf(chkPointUseTF.Checked, txtMemberUsePoint.GetMoneyValue, 0)
            ksnet.intInstallment = cboCreditInstall.fnGetSelectedKey
            ksnet.intConsumer = cboCashReceiptConsumer.fnGetSelectedKey

            ' The request amount is card plus cash; the tax-free part is passed separately, not
            ' subtracted here.
            ksnet.intAmount = intPayCredit + intPayCash
            ksnet.intAmountTaxFree = intPriceTaxFree

            ' When ksnet is not valid, the sale is saved with no terminal request and
            ' strResultCreditCom stays empty.
            If VARS_KSNET.VAR_KSNET_VALID_TF Then
                Dim strRes As String = ""
                Dim bolNeedProcess As Boolean = False

                ' A card sale needs a request only when the credit amount is above 10, so a credit
                ' of 10 skips it. Any other method needs one only with a cash receipt ticked and a
                ' cash amount above 1.
                If strPayMethod = "카드" Then
                    If intPayCredit > 10 Then
                        bolNeedProcess = True
                    End If
                Else
                    If strPayMethod <> "카드" And chkCashReceiptTF.Checked Then
                        If intPayCash > 1 Then
                            bolNeedProcess = True
                        End If
                    End If
                End If

                ' A terminal id setting of "0" turns off the request even when the amount rules
                ' above asked for one.
                If My.Settings.CONFIG_KSCAT_ID = "0" Then bolNeedProcess = False

                If bolNeedProcess Then
                    ' The panel covers the form while the terminal request runs; sbPayProcess
                    ' hides it again in its Finally block.
                    pnlProcessing.Dock = DockStyle.Fill
                    pnlProcessing.Visible = True
                    pnlProcessing.BringToFront()

                    ' The first argument is True only for card payments; the second is always True
                    ' here.
                    strRes = ksnet.fnKsNetReq(strPayMethod = "카드", True)
                    If strRes.Length > 0 Then
                        ' The reply is read as "key:cardcompany". For example, "123:ABC" sets
                        ' intKsCatKey to 123 and passes "ABC" on as the card company.
                        intKsCatKey = strRes.Split(":")(0)
                        Dim strResultCreditCom As String = strRes.Split(":")(1)
                        If strResultCreditCom.Length > 0 Then
                            sbPayProcess(strResultCreditCom)
                        Else
                            sbPayProcess()
                        End If
                    Else
                        ' An empty reply means the terminal step failed; the user may still save
                        ' the sale without it.
                        If ShowMsg("KSNET 결제 연동을 진행할 수 없습니다." & vbCrLf & "판매 정보만 등록하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                            sbPayProcess()
                        Else
                            ' The user declined, so nothing is written; only the panel is removed.
                            pnlProcessing.Visible = False
                        End If
                    End If
                Else
                    sbPayProcess()
                End If
            Else
                sbPayProcess()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Writes one transaction row, then one payment row per buy-list item, then the coupon, point
    ''' and notification steps. It closes the form with OK only when the transaction insert returned
    ''' a key above 0. strResultCreditCom is used as the bank name only for card payments while
    ''' ksnet is valid.
    ''' </summary>
    Private Sub sbPayProcess(Optional strResultCreditCom As String = "")

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intTransactionKey As Integer = 0
            Dim strSmsProductName As String = ""
            Dim bolSendSmsTF As Boolean = False
            Dim strBankName As String = ""
            Dim intInstall As Integer = 1
            Dim intProductPayPrice As Long = 0
            Dim intProductPayPointPrice As Long = 0
            Dim intMemberPayPointPrice As Integer = 0
            Dim intUsePoint As Long = 0
            Dim intRemainPoint As Long = 0
            ' One receipt code is made per sale and shared by every payment row written below.
            Dim strReceiptCode As String = fnGetRandomString(8, False)

            If strPayMethod = "무통장" Then
                If fnGetComboValue(cboBank) > 0 Then
                    ' For bank transfers, the bank name comes from entry 2 of the selected combo
                    ' item's codes, and only when a bank is selected.
                    strBankName = fnCtype(cboBank.SelectedItem).fnCode(2)
                End If
            ElseIf strPayMethod = "카드" Then
                If VARS_KSNET.VAR_KSNET_VALID_TF Then
                    ' When a card sale skipped the terminal request (for example, a credit of 10
                    ' or less), this is the empty default, so no card company is stored.
                    strBankName = strResultCreditCom
                    intInstall = cboCreditInstall.fnGetSelectedKey
                Else
                    strBankName = fnGetComboTextValue(cboBank)
                    intInstall = cboCreditInstall.fnGetSelectedKey
                End If
            ElseIf strPayMethod = "기타" Then
                If fnGetComboValue(cboBank) > 0 Then
                    strBankName = cboBank.fnGetSelectedText
                End If
            Else
                strBankName = ""
            End If

            ' The date pickers supply the minute; the seconds come from the current clock, so rows
            ' saved in the same minute still differ.
            Dim dtmSellDate As New Date(dtpSellDate.Value.Year, dtpSellDate.Value.Month, dtpSellDate.Value.Day, dtpSellDate.Value.Hour, dtpSellDate.Value.Minute, Now.Second)
            Dim dtmPayDate As New Date(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayDate.Value.Hour, dtpPayDate.Value.Minute, Now.Second)
            Dim dtmLimitDate As Date = Now

            If chkPointUseTF.Checked Then
                intUsePoint = txtMemberUsePoint.GetMoneyValue
            End If

            Try
                ' Any error in this insert is swallowed and leaves intTransactionKey at 0, which
                ' sends the code to the DB error message below instead of saving items.
                intTransactionKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSANCTION_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                            New SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey),
                                                            New SqlParameter("@MemberKey", intMemberKey),
                                                            New SqlParameter("@PayPrice", intPayCash + intPayCredit),
                                                            New SqlParameter("@PayCash", intPayCash),
                                                            New SqlParameter("@PayCredit", intPayCredit),
                                                            New SqlParameter("@PayBank", strBankName),
                                                            New SqlParameter("@CreditInstall", intInstall))
            Catch ex As Exception
            End Try

            If intTransactionKey > 0 Then
                ' Each buy-list item carries its values in its Tag and is written as its own
                ' payment row linked to intTransactionKey.
                For Each objItem As ListViewItem In lvBuyList.Items

                    ' Only the first item builds the SMS product name and takes the member's SMS
                    ' flag; later items get False, so at most one SMS is requested per sale. With
                    ' three items the name becomes the first item's name followed by " 외 2건".
                    If strSmsProductName.Length = 0 Then
                        If lvBuyList.Items.Count = 1 Then
                            strSmsProductName = objItem.SubItems(0).Text
                        Else
                            strSmsProductName = objItem.SubItems(0).Text & " 외 " & lvBuyList.Items.Count - 1 & "건"
                        End If
                        bolSendSmsTF = UcSideMemberInfo1.fnGetSmsSendTF
                    Else
                        bolSendSmsTF = False
                    End If


                    ' Errors on one item are reported, and the loop goes on to the next item, so a
                    ' sale can be saved with some items missing.
                    Try
                        With fnCtype(objItem.Tag)
                            intProductPayPrice = .fnCode(12)
                            intProductPayPointPrice = .fnCode(13)
                            intMemberPayPointPrice = 0

                            ' The amount left on this item is tag entry 2 minus entries 12 and 13.
                            ' Used points are spent item by item. For example, 50000 - 10000 -
                            ' 5000 leaves 35000; with 40000 points to use, this item takes 35000
                            ' as point payment and 5000 carries to the next item.
                            intRemainPoint = .fnCode(2) - intProductPayPrice - intProductPayPointPrice
                            If intRemainPoint > 0 And intUsePoint > 0 Then
                                If intRemainPoint >= intUsePoint Then
                                    intRemainPoint -= intUsePoint
                                    intMemberPayPointPrice = intUsePoint
                                    intUsePoint = 0
                                Else
                                    intMemberPayPointPrice = intRemainPoint
                                    intUsePoint -= intRemainPoint
                                    intRemainPoint = 0
                                End If
                            End If

                            ' Product types 1 to 4 get an expiry date; any other type gets the
                            ' current time.
                            If .fnCode(4) = 1 Or .fnCode(4) = 2 Or .fnCode(4) = 3 Or .fnCode(4) = 4 Then
                                If .fnCode(5) = 0 And .fnCode(6) = 0 Then
                                    ' With both period entries at 0, the product expires five
                                    ' years after the sell date.
                                    dtmLimitDate = dtmSellDate.AddYears(5)
                                Else
                                    ' Each period is multiplied by the pay count in entry 1. For
                                    ' example, 1 month and 0 days with a count of 3 gives the sell
                                    ' date plus 3 months.
                                    dtmLimitDate = dtmSellDate.AddMonths(.fnCode(5) * .fnCode(1)).AddDays(.fnCode(6) * .fnCode(1))
                                End If
                            Else
                                dtmLimitDate = Now
                            End If

                            ' @PayPrice receives the amount left after points, and @PayPoint the
                            ' member points spent on this item. @SmsPayPrice uses
                            ' Me.intProductPayPrice, the form's own field, not the per-item local
                            ' of the same name. Remaining count and time are also multiplied by
                            ' the pay count.
                            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@PaymentKey", 0),
                                                   New SqlParameter("@MemberKey", intMemberKey),
                                                   New SqlParameter("@ProductKey", .fnCode(0)),
                                                   New SqlParameter("@OptionName", .fnCode(11)),
                                                   New SqlParameter("@ProductType", .fnCode(4)),
                                                   New SqlParameter("@PayCount", .fnCode(1)),
                                                   New SqlParameter("@SalePrice", intProductPayPrice),
                                                   New SqlParameter("@PayPoint", intMemberPayPointPrice),
                                                   New SqlParameter("@PayPrice", intRemainPoint),
                                                   New SqlParameter("@UnPayPrice", intProductPayPointPrice),
                                                   New SqlParameter("@PayMethod", strPayMethod),
                                                   New SqlParameter("@PayBank", strBankName),
                                                   New SqlParameter("@CreditInstall", intInstall),
                                                   New SqlParameter("@EtcMemo", txtMemo.Text),
                                                   New SqlParameter("@SellDate", dtmSellDate),
                                                   New SqlParameter("@PayDate", dtmPayDate),
                                                   New SqlParameter("@LimitDate", dtmLimitDate),
                                                   New SqlParameter("@RemainCount", .fnCode(7) * .fnCode(1)),
                                                   New SqlParameter("@RemainTime", .fnCode(8) * .fnCode(1)),
                                                   New SqlParameter("@CashReceiptTF", chkCashReceiptTF.Checked),
                                                   New SqlParameter("@TaxReceiptTF", chkTaxReceiptTF.Checked),
                                                   New SqlParameter("@CashCreditTF", chkCashCreditTF.Checked),
                                                   New SqlParameter("@PaymentUserName", fnGetComboTextValue(cboPaymentUserName)),
                                                   New SqlParameter("@SendSmsTF", bolSendSmsTF),
                                                   New SqlParameter("@SmsProductName", strSmsProductName),
                                                   New SqlParameter("@SmsPayPrice", Me.intProductPayPrice),
                                                   New SqlParameter("@CouponKey", intCouponKey),
                                                   New SqlParameter("@CouponNumberKey", intCouponNumberKey),
                                                   New SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue),
                                                   New SqlParameter("@eReceiptCode", strReceiptCode),
                                                   New SqlParameter("@KsCatKey", intKsCatKey),
                                                   New SqlParameter("@TransactionKey", intTransactionKey))

                        End With
                    Catch ex As Exception
                        fnErrorReport(Me.Text, ex)
                    End Try

                Next

                ' Runs once per sale, after all items, with the total parsed from the price text
                ' box.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@MemberKey", intMemberKey),
                                           New SqlParameter("@PayPrice", fnFormatInteger(txtPayPrice.Text)))

                If chkPointUseTF.Checked Then
                    ' The full used-point amount is written as a negative entry, which deducts the
                    ' points spent across all items in one row.
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@PointKey", 0),
                                           New SqlParameter("@MemberKey", intMemberKey),
                                           New SqlParameter("@MemberPoint", txtMemberUsePoint.GetMoneyValue * -1),
                                           New SqlParameter("@PointDepositTitle", strSmsProductName),
                                           New SqlParameter("@TransactionKey", intTransactionKey),
                                           New SqlParameter("@SendSmsTF", True))
                End If


                If chkPointDepositTF.Checked Then
                    If txtProductPoint.GetMoneyValue > 0 Then
                        Dim intResult As Integer = 0
                        Dim intMemberPointSum As Integer = 0

                        ' The result goes into the form-level dt. If several rows come back, the
                        ' values from the last row are kept.
                        dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                           New SqlParameter("@PointKey", 0),
                                                                           New SqlParameter("@MemberKey", intMemberKey),
                                                                           New SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue),
                                                                           New SqlParameter("@PointDepositTitle", strSmsProductName),
                                                                           New SqlParameter("@TransactionKey", intTransactionKey),
                                                                           New SqlParameter("@SendSmsTF", True))

                        If dt.Rows.Count > 0 Then
                            For Each dw As DataRow In dt.Rows
                                intResult = dw("Result")
                                intMemberPointSum = dw("MemberPointSum")
                            Next
                        End If

                        ' The point-app notice is sent only when the insert reported success and
                        ' the point app is in use. Connection type 1 sends a push through rcFcm;
                        ' type 2 broadcasts through the owner form.
                        If intResult > 0 AndAlso VARS_APP_POINT.VARS_APP_USE_TF Then
                            If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                                Dim objFcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                                Dim lstRegs As New List(Of String)
                                Dim dicData As New Dictionary(Of String, String)

                                lstRegs.Add(VARS_LOGIN_USER_REGID_POINT)
                                dicData.Add("MsgType", "PointRes")
                                dicData.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
                                dicData.Add("PointTitle", strSmsProductName)
                                dicData.Add("MemberPoint", txtProductPoint.GetMoneyValue)
                                dicData.Add("MemberPointSum", intMemberPointSum)

                                Dim strBody As String = "포인트적립완료"
                                Dim strFcmRes As String = objFcm.SendData(lstRegs, "비타민CRM포인트", strBody, dicData)

                                ' An empty reply from SendData counts as success, so only a
                                ' non-empty reply is shown to the user.
                                If strFcmRes.Length <> 0 Then
                                    ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & strFcmRes & ")", MsgBoxStyle.Exclamation)
                                End If

                            ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                                ' The owner must be a frmMainMdi5 for this cast to work. A result
                                ' above 0 means sent, -1 means the app is not running, and
                                ' anything else is another failure.
                                Dim intBroadCastRes As Integer = CType(Owner, frmMainMdi5).sbBroadcastToPointRes(txtProductPoint.GetMoneyValue, intMemberPointSum)
                                If intBroadCastRes > 0 Then
                                    ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과가 전송되었습니다.", MsgBoxStyle.Information)
                                ElseIf intBroadCastRes = -1 Then
                                    ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbCrLf & "(비타민CRM 포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                                Else
                                    ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbCrLf & "(기타 사유)", MsgBoxStyle.Exclamation)
                                End If
                            End If

                        End If
                    End If
                End If
                ' A member key of -1 with the request box ticked sends a point-deposit request to
                ' the point app, with cash and credit fixed at 0.
                If intMemberKey = -1 Then
                    If chkPointReqTF.Checked Then
                        If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                            Dim objFcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                            Dim lstRegs As New List(Of String)
                            Dim dicData As New Dictionary(Of String, String)

                            lstRegs.Add(VARS_LOGIN_USER_REGID_POINT)
                            dicData.Add("MsgType", "PointReq")
                            dicData.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
                            dicData.Add("PointTitle", strSmsProductName)
                            dicData.Add("PayCash", 0)
                            dicData.Add("PayCredit", 0)
                            dicData.Add("MemberPoint", txtProductPoint.GetMoneyValue)
                            dicData.Add("EtcMemo", txtMemo.Text)

                            Dim strBody As String = fnFormatComma(txtProductPoint.GetMoneyValue) & "포인트를 적립합니다."
                            Dim strFcmRes As String = objFcm.SendData(lstRegs, "비타민CRM포인트", strBody, dicData)

                            ' Same rule as the deposit notice: an empty reply means the request
                            ' was sent.
                            If strFcmRes.Length = 0 Then
                                ShowMsg("포인트적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                            Else
                                ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & strFcmRes & ")", MsgBoxStyle.Exclamation)
                            End If
                        ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                            Dim intBroadCastRes As Integer = CType(Owner, frmMainMdi5).sbBroadcastToPointReq(strSmsProductName, 0, 0, txtProductPoint.GetMoneyValue, txtMemo.Text)
                            If intBroadCastRes > 0 Then
                                ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                            ElseIf intBroadCastRes = -1 Then
                                ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(비타민CRM포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                            Else
                                ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(기타 사유)", MsgBoxStyle.Exclamation)
                            End If
                        End If
                    End If
                End If

                If chkPrintTF.Checked Then
                    ' There are three receipt paths. The ksnet print is used when a terminal
                    ' transaction happened. The ksnet print without a transaction is used when
                    ' ksnet is valid but no request was made. Otherwise PrintReceipt prints the
                    ' receipt. Both ksnet paths also need the print setting turned on.
                    If intKsCatKey > 0 And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        ksnet.fnKsNetPrint()
                    ElseIf VARS_KSNET.VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        ' The pay date is passed as yyMMddHHmmss. For example, 5 March 2024 at
                        ' 14:07:09 becomes "240305140709".
                        ksnet.fnKsNetPrintWithoutTran("X1", dtmPayDate.ToString("yyMMddHHmmss"))
                    Else
                        Dim objPrint As New PrintReceipt(intMemberKey, lvBuyList, dtpPayDate.Value, strPayMethod, fnGetComboTextValue(cboPaymentUserName), IIf(chkPointDepositTF.Checked, txtProductPoint.GetMoneyValue, 0), IIf(chkPointUseTF.Checked, txtMemberUsePoint.GetMoneyValue, 0), False)
                        ' Approval details are copied onto the printed receipt only when a
                        ' terminal transaction took place.
                        If intKsCatKey > 0 Then
                            objPrint.strCode = ksnet.strCode
                            objPrint.intInstallment = ksnet.intInstallment
                            objPrint.intConsumer = ksnet.intConsumer
                            objPrint.strResultAuthDateFull = ksnet.strResultAuthDateFull
                            objPrint.strResultAuthDate = ksnet.strResultAuthDate
                            objPrint.strResultAuthNum = ksnet.strResultAuthNum
                            objPrint.strResultVanTR = ksnet.strResultVanTR
                            objPrint.strResultCreditComFull = ksnet.strResultCreditComFull
                            objPrint.strResultCreditCom = ksnet.strResultCreditCom
                            objPrint.strResultCreditNum = ksnet.strResultCreditNum
                        End If
                        objPrint.sbPrintDocument()
                    End If
                End If

                If intKsCatKey > 0 Then
                    ' The work log and the message mark terminal sales, and the message also tells
                    ' the user to remove the card.
                    fnAddWorking(WORK_INSERT, "상품 판매(" & strSmsProductName & "/KSNET)", intMemberKey, 0, 0, 0, False)
                    ShowMsg("상품 판매가 완료되었습니다. 결제한 카드를 제거하여 주세요.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_INSERT, "상품 판매(" & strSmsProductName & ")", intMemberKey, 0, 0, 0, False)
                    ShowMsg("상품 판매가 완료되었습니다.", MsgBoxStyle.Information)
                End If


                ' Push notices are skipped in test mode. Failures are swallowed so they cannot
                ' stop the form from closing.
                If VARS_LOGIN_TEST_MODE_TF = False Then
                    ' The member's mobile number stands in when the member has no name.
                    Dim strFcmMsg As String = IIf(UcSideMemberInfo1.fnGetMemberName.Length > 0, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile) & "님께 " & strSmsProductName & "(" & txtPayPrice.Text & ") 판매 정보가 등록되었습니다."
                    Dim strUserRegId As String = ""
                    If cboPaymentUserName.SelectedIndex > -1 Then
                        ' The selected payment user's push id is read only when that item has a
                        ' GcmRegId code.
                        If fnCtype(cboPaymentUserName.SelectedItem).fnCodeExists("GcmRegId") Then
                            strUserRegId = fnCtype(cboPaymentUserName.SelectedItem).fnCode("GcmRegId").ToString
                        End If
                    End If
                    Try
                        Dim objFcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                        ' A PUSH_NEWPAY_TF value of 1 or 3 notifies the admin, and 2 or 3 notifies
                        ' the payment user. The user is skipped when they share the admin's id, so
                        ' one device does not get the notice twice.
                        If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWPAY_TF = 1 Or VARS_AUTOSMS.PUSH_NEWPAY_TF = 3) Then
                            objFcm.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, "판매 등록", strFcmMsg, Nothing)
                        End If
                        If strUserRegId.Length > 0 And VARS_LOGIN_USER_REGID_ADMIN <> strUserRegId And (VARS_AUTOSMS.PUSH_NEWPAY_TF = 2 Or VARS_AUTOSMS.PUSH_NEWPAY_TF = 3) Then
                            objFcm.SendNotify(strUserRegId, "판매 등록", strFcmMsg, Nothing)
                        End If
                    Catch ex As Exception
                    End Try
                End If

                If intMemberKey > 0 Then
                    ' The checkbox choices are saved as defaults only for sales to a member key
                    ' above 0.
                    My.Settings.CONFIG_PAYMENT_POINT_TF = chkPointDepositTF.Checked
                    My.Settings.CONFIG_PRINT_RECEIPT_TF = chkPrintTF.Checked
                    My.Settings.Save()
                End If

                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' Setting DialogResult closes a modal form by itself; a form shown without a modal
                ' loop has to be closed here.
                If Modal = False Then Me.Close()
            Else
                ' Reached when the transaction insert failed or returned no key; no payment rows
                ' were written.
                ShowMsg("결제 DB 처리중 오류가 발생하였습니다.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, so the panel shown by sbPaymentCheck and the wait cursor are
            ' always cleared.
            pnlProcessing.Visible = False
            Me.Cursor = Cursors.Default
        End Try


    End Sub

End Class
