' Records a sale from a simple payment form and posts it to the database. sbPayProcess first
' creates a transaction row, then writes the payment, auto-coupon and point rows under that
' transaction key, sends point notices, prints a receipt, logs the work and pushes staff alerts.
' The other handlers keep the inputs that sbPayProcess reads. The keypad edits txtSumPrice, and
' the checkbox, text and coupon handlers call sbCalSumPrice to recompute totals. The pay-method
' buttons set strPayMethod, which decides how the bank value is filled, and the pay date can be
' tied to the sell date. A finished sale closes the form with OK, while btnPayAddSimple returns
' Yes instead.
Partial Public Class frmMemberPaymentAddSimple
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' 판매 등록 및 출력
    ''' </summary>
    Private Sub sbPayProcess(Optional ByVal strResultCreditCom As String = "")

        ' The outer Try reports any failure, and its Finally hides pnlProcessing and restores the
        ' cursor, so the form does not stay busy even when a database call throws.
        Try
            Cursor = Cursors.WaitCursor

            ' Stays 0 when the transaction insert returns nothing positive or throws; the check
            ' further down then skips every later write and shows the database error message
            ' instead.
            Dim intSalesKey As Integer = 0
            Dim strProductTitle As String = txtProductTitle.Text
            Dim strPayBank As String = ""
            Dim intPayCreditInstall As Integer = 1
            Dim intPayPriceSum As Long = intProductPayPrice
            Dim intSalePrice As Long = txtSalePrice.GetMoneyValueInt
            Dim intUnPayPrice As Long = txtUnPayPrice.GetMoneyValueInt
            Dim strEReceiptCode As String = ""

            '무통장 입금 선택시 무통장계좌 키값 전달
            '카드 선택시 선택된 카드값 전달
            If strPayMethod = "무통장" Then
                ' Only a selected bank item with a key above 0 contributes; the second code field
                ' of that item is stored as the bank value, so an unselected combo leaves it
                ' empty.
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strPayBank = RcCode.fnCtype(cboBank.SelectedItem).fnCode(2)
                End If
            ElseIf strPayMethod = "카드" Then

                ' With the terminal flag on, the approval text passed in as strResultCreditCom is
                ' stored as the bank value; otherwise the combo text is used. Both card paths take
                ' the installment number from cboCreditInstall, while every other method keeps the
                ' default of 1.
                If VARS_KSNET.VAR_KSNET_VALID_TF Then
                    strPayBank = strResultCreditCom  '승인번호 출력용 사용 확인 필요
                    '결제건수 / 할부
                    intPayCreditInstall = cboCreditInstall.fnGetSelectedKey '할부개월 번호

                Else

                    strPayBank = RcCode.fnGetComboTextValue(cboBank) '승인번호 출력용 사용 확인 필요
                    '결제건수 / 할부
                    intPayCreditInstall = cboCreditInstall.fnGetSelectedKey '할부개월 번호

                End If

            ElseIf strPayMethod = "기타" Then
                ' For "기타" the visible combo text is stored, not the item code as in the "무통장"
                ' branch.
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strPayBank = cboBank.fnGetSelectedText
                End If
            Else
                ' Cash ("현금") and any other method string store an empty bank value.
                strPayBank = ""
            End If

            ' The picker's own seconds are dropped and the clock's current second is used instead;
            ' e.g. a picker at 14:30 with a clock second of 42 gives 14:30:42. The pay date is
            ' built the same way.
            Dim dtSellDate As Date = New Date(dtpSellDate.Value.Year, dtpSellDate.Value.Month, dtpSellDate.Value.Day, dtpSellDate.Value.Hour, dtpSellDate.Value.Minute, Now.Second)
            Dim dtPayDate As Date = New Date(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayDate.Value.Hour, dtpPayDate.Value.Minute, Now.Second)

            ' An 8-character random code is created only when the e-receipt box is checked;
            ' otherwise an empty code goes to the payment insert.
            If chkEReceiptTF.Checked Then
                strEReceiptCode = RcUserLib.fnGetRandomString(8, False) '0824 추가
            End If

            ' The inner Try reports a failed transaction insert and still falls through to the
            ' intSalesKey check below, which then shows the DB-error message rather than writing
            ' anything.
            Try
                '거래키 생성
                intSalesKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSANCTION_INSERT", _
                                          New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                          New SqlClient.SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey), _
                                          New SqlClient.SqlParameter("@MemberKey", intMemberKey), _
                                          New SqlClient.SqlParameter("@PayPrice", intPayCash + intPayCredit), _
                                          New SqlClient.SqlParameter("@PayCash", intPayCash), _
                                          New SqlClient.SqlParameter("@PayCredit", intPayCredit), _
                                          New SqlClient.SqlParameter("@PayBank", strPayBank), _
                                          New SqlClient.SqlParameter("@CreditInstall", intPayCreditInstall))
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
            ' Every write in this branch passes intSalesKey as TransactionKey, tying the payment
            ' row and any point use and point deposit rows to one transaction.
            If intSalesKey > 0 Then

                '입력
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT", _
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                           New SqlClient.SqlParameter("@PaymentKey", 0), _
                                           New SqlClient.SqlParameter("@MemberKey", intMemberKey), _
                                           New SqlClient.SqlParameter("@ProductKey", 0), _
                                           New SqlClient.SqlParameter("@ProductName", strProductTitle), _
                                           New SqlClient.SqlParameter("@OptionName", ""), _
                                           New SqlClient.SqlParameter("@ProductType", 0), _
                                           New SqlClient.SqlParameter("@PayCount", 1), _
                                           New SqlClient.SqlParameter("@SalePrice", intSalePrice), _
                                           New SqlClient.SqlParameter("@PayPoint", IIf(chkPointUseTF.Checked, txtMemberUsePoint.GetMoneyValue, 0)), _
                                           New SqlClient.SqlParameter("@PayPrice", intPayPriceSum), _
                                           New SqlClient.SqlParameter("@UnPayPrice", intUnPayPrice), _
                                           New SqlClient.SqlParameter("@PayMethod", strPayMethod), _
                                           New SqlClient.SqlParameter("@PayBank", strPayBank), _
                                           New SqlClient.SqlParameter("@CreditInstall", intPayCreditInstall), _
                                           New SqlClient.SqlParameter("@EtcMemo", txtMemo.Text), _
                                           New SqlClient.SqlParameter("@SellDate", dtSellDate), _
                                           New SqlClient.SqlParameter("@PayDate", dtPayDate), _
                                           New SqlClient.SqlParameter("@LimitDate", Now), _
                                           New SqlClient.SqlParameter("@RemainCount", 0), _
                                           New SqlClient.SqlParameter("@RemainTime", 0), _
                                           New SqlClient.SqlParameter("@CashReceiptTF", chkCashReceiptTF.Checked), _
                                           New SqlClient.SqlParameter("@TaxReceiptTF", chkTaxReceiptTF.Checked), _
                                           New SqlClient.SqlParameter("@CashCreditTF", chkCashCreditTF.Checked), _
                                           New SqlClient.SqlParameter("@PaymentUserName", RcCode.fnGetComboTextValue(cboPaymentUserName)), _
                                           New SqlClient.SqlParameter("@SendSmsTF", UcSideMemberInfo1.fnGetSmsSendTF), _
                                           New SqlClient.SqlParameter("@SmsProductName", strProductTitle), _
                                           New SqlClient.SqlParameter("@SmsPayPrice", intProductPayPrice), _
                                           New SqlClient.SqlParameter("@CouponKey", intCouponKey), _
                                           New SqlClient.SqlParameter("@CouponNumberKey", intCouponNumberKey), _
                                           New SqlClient.SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue), _
                                           New SqlClient.SqlParameter("@eReceiptCode", strEReceiptCode), _
                                           New SqlClient.SqlParameter("@KsCatKey", intKsCatKey), _
                                           New SqlClient.SqlParameter("@TransactionKey", intSalesKey))

                'CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON", _
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                           New SqlClient.SqlParameter("@MemberKey", intMemberKey), _
                                           New SqlClient.SqlParameter("@PayPrice", (RcUserLib.fnFormatInteger(Me.txtPayPrice.Text))))


                ' Used points are stored as a negative point row; e.g. using 3000 points writes
                ' -3000 under the same transaction.
                If chkPointUseTF.Checked = True Then
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT", _
                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                         New SqlClient.SqlParameter("@PointKey", 0), _
                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey), _
                                         New SqlClient.SqlParameter("@MemberPoint", txtMemberUsePoint.GetMoneyValue * -1), _
                                         New SqlClient.SqlParameter("@PointDepositTitle", strProductTitle), _
                                         New SqlClient.SqlParameter("@TransactionKey", intSalesKey), _
                                         New SqlClient.SqlParameter("@SendSmsTF", True))
                End If

                'txtMemberPoint(포인트) -> txtProductPoint(판매포인트)로 변경
                If Me.chkPointDepositTF.Checked Then
                    ' A deposit row is written only for a positive sale point. The select variant
                    ' of the call is used here so the procedure's result row can be read back.
                    If txtProductPoint.GetMoneyValue > 0 Then
                        Dim dt As Data.DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT", _
                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                         New SqlClient.SqlParameter("@PointKey", 0), _
                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey), _
                                         New SqlClient.SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue), _
                                         New SqlClient.SqlParameter("@PointDepositTitle", strProductTitle), _
                                         New SqlClient.SqlParameter("@TransactionKey", intSalesKey), _
                                         New SqlClient.SqlParameter("@SendSmsTF", True))

                        '적립결과 전송
                        Dim intResult As Integer = 0
                        Dim intMemberPointSum As Integer = 0

                        ' When several rows come back, the loop keeps the last row's Result and
                        ' MemberPointSum; with no rows both stay 0 and no app notice is sent.
                        If dt.Rows.Count > 0 Then
                            For Each r As DataRow In dt.Rows
                                intResult = r("Result")
                                intMemberPointSum = r("MemberPointSum")
                            Next
                        End If

                        ' A result notice goes out only when the procedure returned a Result above
                        ' 0 and app points are enabled. Connection type 1 sends a data message
                        ' through rcFcm to the login user's point registration id, type 2 hands
                        ' off to the owner main window, and any other type sends nothing.
                        If intResult > 0 AndAlso VARS_APP_POINT.VARS_APP_USE_TF Then
                            If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                                Dim fcm As New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                                Dim lstRegId As New List(Of String)
                                Dim dicExtraMsg As New Dictionary(Of String, String)
                                lstRegId.Add(VARS.VARS_LOGIN_USER_REGID_POINT)
                                dicExtraMsg.Add("MsgType", "PointRes")
                                dicExtraMsg.Add("UserKey", VARS.VARS_LOGIN_USER_KEY.ToString)
                                dicExtraMsg.Add("PointTitle", strProductTitle)
                                dicExtraMsg.Add("MemberPoint", txtProductPoint.GetMoneyValue)
                                dicExtraMsg.Add("MemberPointSum", intMemberPointSum)

                                Dim strMessageTitle As String = "포인트적립완료"
                                Dim strResult As String = fcm.SendData(lstRegId, "비타민CRM포인트", strMessageTitle, dicExtraMsg)
                                ' A non-empty return from SendData is treated as an error text and
                                ' shown; an empty return shows nothing here.
                                If strResult.Length > 0 Then
                                    FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(" & strResult & ")", MsgBoxStyle.Exclamation)
                                End If

                            ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                                ' The owner form is taken as frmMainMdi5. The broadcast result
                                ' picks the message: above 0 means sent, -1 means the point app is
                                ' not running, and anything else is shown as another reason.
                                Dim vmain As frmMainMdi5 = Me.Owner
                                Dim intResult2 As Integer = vmain.sbBroadcastToPointRes(txtProductPoint.GetMoneyValue, intMemberPointSum)
                                If intResult2 > 0 Then
                                    FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 결과가 전송되었습니다.", MsgBoxStyle.Information)
                                ElseIf intResult2 = -1 Then
                                    FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbNewLine & "(비타민CRM 포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                                Else
                                    FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbNewLine & "(기타 사유)", MsgBoxStyle.Exclamation)
                                End If
                            End If
                        End If
                    End If
                End If

                '비회원 포인트 적립인 경우
                If intMemberKey = -1 AndAlso chkPointReqTF.Checked Then
                    ' For a non-member (intMemberKey = -1) with the request box checked, a deposit
                    ' request is sent instead of a result, with cash and card amounts fixed at 0.
                    ' The body formats the points with commas, e.g. 1500 becomes "1,500포인트를
                    ' 적립합니다."
                    If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                        Dim fcm As New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                        Dim lstRegId As New List(Of String)
                        Dim dicExtraMsg As New Dictionary(Of String, String)
                        lstRegId.Add(VARS.VARS_LOGIN_USER_REGID_POINT)
                        dicExtraMsg.Add("MsgType", "PointReq")
                        dicExtraMsg.Add("UserKey", VARS.VARS_LOGIN_USER_KEY.ToString)
                        dicExtraMsg.Add("PointTitle", strProductTitle)
                        dicExtraMsg.Add("PayCash", 0)
                        dicExtraMsg.Add("PayCredit", 0)
                        dicExtraMsg.Add("MemberPoint", txtProductPoint.GetMoneyValue)
                        dicExtraMsg.Add("EtcMemo", txtMemo.Text)
                        Dim strMessageTitle As String = "비타민CRM포인트"
                        Dim strMessageBody As String = RcUserLib.fnFormatComma(txtProductPoint.GetMoneyValue) & "포인트를 적립합니다."
                        Dim strResult As String = fcm.SendData(lstRegId, strMessageTitle, strMessageBody, dicExtraMsg)
                        ' Unlike the result notice above, this path also confirms success when
                        ' SendData returns an empty string.
                        If strResult.Length = 0 Then
                            FUNC_MSGBOX.ShowMsg("포인트적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(" & strResult & ")", MsgBoxStyle.Exclamation)
                        End If

                    ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                        ' Uses the same return codes as the result broadcast: above 0 sent, -1 app
                        ' not running, anything else another reason.
                        Dim vmain As frmMainMdi5 = Me.Owner
                        Dim intResult As Integer = vmain.sbBroadcastToPointReq(strProductTitle, 0, 0, txtProductPoint.GetMoneyValue, txtMemo.Text)
                        If intResult > 0 Then
                            FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        ElseIf intResult = -1 Then
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(비타민CRM포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                        Else
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(기타 사유)", MsgBoxStyle.Exclamation)
                        End If
                    End If
                End If


                '영수증출력
                If chkPrintTF.Checked Then

                    ' Picks one of three receipts. A terminal card payment (intKsCatKey > 0) with
                    ' terminal printing on prints through ksnet. A valid terminal without a card
                    ' payment prints a standalone receipt with "X1" and the pay date as
                    ' yyMMddHHmmss. Everything else builds a PrintReceipt document.
                    If intKsCatKey > 0 And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        '카드결제영수증인 경우
                        ksnet.fnKsNetPrint()

                    ElseIf VARS_KSNET.VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        '카드결제를 사용하지 않는 경우
                        '영수증 발행 켓밴 단독 실행

                        ksnet.fnKsNetPrintWithoutTran("X1", dtPayDate.ToString("yyMMddHHmmss"))

                    Else

                        '일반영수증 출력
                        Dim pr As New PrintReceipt(intMemberKey, strProductTitle, "", intSalePrice, intUnPayPrice, intPayPriceSum, True, _
                                                   dtpPayDate.Value, strPayMethod, RcCode.fnGetComboTextValue(cboPaymentUserName), _
                                                   IIf(chkPointDepositTF.Checked, txtProductPoint.GetMoneyValue, 0), _
                                                   IIf(chkPointUseTF.Checked, txtMemberUsePoint.GetMoneyValue, 0), _
                                                   False)

                        '영수증 출력 카드결제영수증 EX)승인번호
                        If intKsCatKey > 0 Then
                            ' Card approval details are copied from ksnet so the plain receipt can
                            ' still show them when terminal printing is off; without a terminal
                            ' payment these fields are left unset.
                            pr.strCode = ksnet.strCode

                            '결제건수 / 할부
                            pr.intInstallment = ksnet.intInstallment
                            pr.intConsumer = ksnet.intConsumer '일반 : 1, 소득 : 2
                            pr.strResultAuthDateFull = ksnet.strResultAuthDateFull
                            pr.strResultAuthDate = ksnet.strResultAuthDate
                            pr.strResultAuthNum = ksnet.strResultAuthNum  '승인번호 출력용 사용 확인 필요

                            pr.strResultVanTR = ksnet.strResultVanTR

                            pr.strResultCreditComFull = ksnet.strResultCreditComFull
                            pr.strResultCreditCom = ksnet.strResultCreditCom
                            pr.strResultCreditNum = ksnet.strResultCreditNum
                        End If

                        ' Printing runs only after every approval field has been assigned.
                        pr.sbPrintDocument()
                    End If

                End If

                ' The work-log text and the final message differ only for a terminal card payment,
                ' whose message also asks the user to remove the card.
                If intKsCatKey > 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "상품 판매(" & strProductTitle & "/KSNET)", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("상품 판매가 완료되었습니다. 결제한 카드를 제거하여 주세요.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "상품 판매(" & strProductTitle & ")", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("상품 판매가 완료되었습니다.", MsgBoxStyle.Information)
                End If

                ' Staff push alerts are skipped entirely in test login mode.
                If VARS.VARS_LOGIN_TEST_MODE_TF = False Then
                    '관리자 및 담당자에게 푸쉬알림
                    Dim strPush_Message As String = IIf(UcSideMemberInfo1.fnGetMemberName.Length > 0, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile) & "님께 " & strProductTitle & "(" & txtPayPrice.Text & ") 판매 정보가 등록되었습니다."
                    ' Stays empty when no staff member is selected or the selected item has no
                    ' "GcmRegId" code, which later suppresses the staff alert.
                    Dim strPaymentUserGcmRegId As String = ""
                    If cboPaymentUserName.SelectedIndex > -1 Then
                        If RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCodeExists("GcmRegId") Then
                            strPaymentUserGcmRegId = RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCode("GcmRegId").ToString
                        End If
                    End If

                    ' Push errors are caught and ignored, so a failed alert never interrupts the
                    ' already-saved sale.
                    Try
                        Dim fcm As New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                        ' PUSH_NEWPAY_TF 1 alerts the admin only, 2 the payment staff only and 3
                        ' both. The staff alert is also skipped when the staff id equals the admin
                        ' id, which avoids a duplicate notice.
                        If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWPAY_TF = 1 Or VARS_AUTOSMS.PUSH_NEWPAY_TF = 3) Then
                            fcm.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "판매 등록", strPush_Message, Nothing)
                        End If

                        If strPaymentUserGcmRegId.Length > 0 And VARS.VARS_LOGIN_USER_REGID_ADMIN <> strPaymentUserGcmRegId And (VARS_AUTOSMS.PUSH_NEWPAY_TF = 2 Or VARS_AUTOSMS.PUSH_NEWPAY_TF = 3) Then
                            fcm.SendNotify(strPaymentUserGcmRegId, "판매 등록", strPush_Message, Nothing)
                        End If
                    Catch ex As Exception

                    End Try

                End If

                '회원인 경우에만 설정값 저장
                If intMemberKey > 0 Then
                    ' Only a member's sale stores the point-deposit and print checkbox states in
                    ' settings for the next sale; non-member sales leave them unchanged.
                    My.Settings.CONFIG_PAYMENT_POINT_TF = chkPointDepositTF.Checked
                    My.Settings.CONFIG_PRINT_RECEIPT_TF = chkPrintTF.Checked
                    My.Settings.Save()
                End If

                ' Setting DialogResult closes a modal form; a modeless one has to be closed
                ' explicitly, as done below.
                DialogResult = Windows.Forms.DialogResult.OK
                '모달리스 방식인 경우 창 닫기
                If Me.Modal = False Then
                    Me.Close()
                End If
            Else
                ' Reached when the transaction key is not positive; no payment, coupon or point
                ' rows have been written in that case.
                FUNC_MSGBOX.ShowMsg("결제 DB 처리중 오류가 발생하였습니다.", MsgBoxStyle.Information)
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlProcessing.Visible = False
            Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Each digit button 0–9 appends its digit to txtSumPrice through sbSumPriceAppend.
    ''' </summary>
    Private Sub btnNum0_Click(sender As Object, e As EventArgs) Handles btnNum0.Click
        sbSumPriceAppend(0)
    End Sub

    Private Sub btnNum1_Click(sender As Object, e As EventArgs) Handles btnNum1.Click
        sbSumPriceAppend(1)
    End Sub

    Private Sub btnNum2_Click(sender As Object, e As EventArgs) Handles btnNum2.Click
        sbSumPriceAppend(2)
    End Sub

    Private Sub btnNum3_Click(sender As Object, e As EventArgs) Handles btnNum3.Click
        sbSumPriceAppend(3)
    End Sub

    Private Sub btnNum4_Click(sender As Object, e As EventArgs) Handles btnNum4.Click
        sbSumPriceAppend(4)
    End Sub

    Private Sub btnNum5_Click(sender As Object, e As EventArgs) Handles btnNum5.Click
        sbSumPriceAppend(5)
    End Sub

    Private Sub btnNum6_Click(sender As Object, e As EventArgs) Handles btnNum6.Click
        sbSumPriceAppend(6)
    End Sub

    Private Sub btnNum7_Click(sender As Object, e As EventArgs) Handles btnNum7.Click
        sbSumPriceAppend(7)
    End Sub

    Private Sub btnNum8_Click(sender As Object, e As EventArgs) Handles btnNum8.Click
        sbSumPriceAppend(8)
    End Sub

    Private Sub btnNum9_Click(sender As Object, e As EventArgs) Handles btnNum9.Click
        sbSumPriceAppend(9)
    End Sub

    Private Sub btnNumDelete_Click(sender As Object, e As EventArgs) Handles btnNumDelete.Click

        Try
            ' Works on the integer value's text, so thousands separators are not part of it; e.g.
            ' a value of 1234 becomes "123".
            Dim strValue As String = txtSumPrice.GetMoneyValueInt.ToString

            If strValue.Length > 0 Then
                strValue = strValue.Substring(0, strValue.Length - 1)
                txtSumPrice.SetMoneyValue = strValue
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnNumInit_Click(sender As Object, e As EventArgs) Handles btnNumInit.Click
        ' Resets the amount to zero; the TextChanged handler then recomputes the totals.
        txtSumPrice.SetMoneyValue = "0"
    End Sub

    Private Sub sbSumPriceAppend(ByVal intValue As Integer)
        Try
            ' Appends to the integer text of the current amount; e.g. 120 followed by 5 gives
            ' "1205".
            Dim strValue As String = txtSumPrice.GetMoneyValueInt.ToString

            ' Caps the amount at 10 digits: a 9-digit value still takes one more digit, and once
            ' it has 10 digits further presses are ignored.
            If strValue.Length < 10 Then
                strValue = strValue & intValue.ToString
                txtSumPrice.SetMoneyValue = strValue
            End If

        Catch ex As Exception
            ' Errors are reported and not rethrown, so a bad keypad press leaves the amount as it
            ' was.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' A coupon can be applied only once; after intCouponKey is set, the button does nothing. The
    ''' dialog gets the current txtSumPrice, and on OK the coupon keys are kept for the payment
    ''' insert and the discount goes into txtSalePrice before totals are recomputed.
    ''' </summary>
    Private Sub btnCouponApply_Click(sender As Object, e As EventArgs) Handles btnCouponApply.Click

        If intCouponKey = 0 Then
            Dim frm As New frmMemberCouponApply(intMemberKey, txtSumPrice.GetMoneyValue) '제품가격 기준으로 해야한다.
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                intCouponKey = frm.fnGetCouponKey
                intCouponNumberKey = frm.fnGetCouponNumberKey

                txtSalePrice.SetMoneyValue = frm.fnGetSalePrice

                '최종금액 결제
                sbCalSumPrice()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without writing anything to the database.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub chkAutoPointTF_CheckedChanged() Handles chkAutoPointTF.CheckedChanged
        ' With auto points on, the product point box cannot be edited by hand; totals are
        ' recomputed for the new mode.
        txtProductPoint.ReadOnly = chkAutoPointTF.Checked
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' Toggling the point deposit box changes the totals, so they are recalculated.
    ''' </summary>
    Private Sub chkPointDepositTF_CheckedChanged() Handles chkPointDepositTF.CheckedChanged
        sbCalSumPrice()
    End Sub

    Private Sub chkPointUseTF_CheckedChanged() Handles chkPointUseTF.CheckedChanged

        ' The points to use are capped at the smaller of the member's balance and
        ' intProductPriceSum; e.g. a balance of 5000 against a sum of 3000 gives 3000, and a
        ' balance of 2000 gives 2000. Unchecking resets the value to 0.
        txtMemberUsePoint.Enabled = chkPointUseTF.Checked
        If chkPointUseTF.Checked Then
            If UcSideMemberInfo1.fnGetMemberPoint > intProductPriceSum Then
                txtMemberUsePoint.SetMoneyValue = intProductPriceSum
            Else
                txtMemberUsePoint.SetMoneyValue = UcSideMemberInfo1.fnGetMemberPoint
            End If
        Else
            txtMemberUsePoint.SetMoneyValue = 0
        End If
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' Product points are recalculated only on Enter, not on every keystroke as in the other amount
    ''' boxes.
    ''' </summary>
    Private Sub txtProductPoint_KeyEnter(sender As Object, e As EventArgs) Handles txtProductPoint.KeyEnter
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' A change in the used points alters the amount to pay, so totals are recomputed.
    ''' </summary>
    Private Sub txtMemberUsePoint_TextChanged(sender As Object, e As EventArgs) Handles txtMemberUsePoint.TextChanged
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' Keypad edits and direct typing both reach this handler, so each digit change recomputes the
    ''' totals.
    ''' </summary>
    Private Sub txtSumPrice_TextChanged(sender As Object, e As EventArgs) Handles txtSumPrice.TextChanged
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' A coupon or a typed discount changes txtSalePrice, which leads to a recompute here.
    ''' </summary>
    Private Sub txtSalePrice_TextChanged(sender As Object, e As EventArgs) Handles txtSalePrice.TextChanged
        sbCalSumPrice()
    End Sub

    ''' <summary>
    ''' An unpaid amount changes what is paid now, so totals are recomputed.
    ''' </summary>
    Private Sub txtUnPayPrice_TextChanged(sender As Object, e As EventArgs) Handles txtUnPayPrice.TextChanged
        sbCalSumPrice()
    End Sub

    Private Sub chkSameAccountDateTF_CheckedChanged() Handles chkSameSellDateTF.CheckedChanged
        ' While the same-date box is checked, the pay-date picker is disabled and copied from the
        ' sell date. Later sell-date changes keep it in step through sbSameAccountDate.
        dtpPayDate.Enabled = Not chkSameSellDateTF.Checked
        If chkSameSellDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
        End If
    End Sub

    ''' <summary>
    ''' Keeps the pay date in step with the sell date when the same-date box is checked.
    ''' </summary>
    Private Sub dtpAccountDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpSellDate.ValueChanged
        sbSameAccountDate()
    End Sub

    Private Sub sbSameAccountDate()
        If chkSameSellDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
        End If
    End Sub

    ''' <summary>
    ''' Sets Yes only after form loading has completed, so the caller can tell this button apart
    ''' from the OK returned after a finished sale.
    ''' </summary>
    Private Sub btnPayAddSimple_Click(sender As Object, e As EventArgs) Handles btnPayAddSimple.Click
        If FORM_LOAD_COMPLETE_TF Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub


    ''' <summary>
    ''' Each pay-method button sets strPayMethod, turns on only its own button and then calls
    ''' sbPayMethodChange. The Korean text stored here is what sbPayProcess compares against and
    ''' saves as PayMethod.
    ''' </summary>
    Private Sub btnPayMethod1_Click(sender As Object, e As EventArgs) Handles btnPayMethod1.Click
        strPayMethod = "현금"
        btnPayMethod1.SetOnOff = True
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod2_Click(sender As Object, e As EventArgs) Handles btnPayMethod2.Click
        strPayMethod = "카드"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = True
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod3_Click(sender As Object, e As EventArgs) Handles btnPayMethod3.Click
        strPayMethod = "무통장"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = True
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod4_Click(sender As Object, e As EventArgs) Handles btnPayMethod4.Click
        strPayMethod = "기타"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = True
        sbPayMethodChange()
    End Sub

End Class
