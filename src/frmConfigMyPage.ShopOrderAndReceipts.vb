' Handlers for the shop list and payment tab of the settings form. Shop delete and reorder pass
' intKey to stored procedures on SV_MAIN, then call update_shop. Payment actions read the selected
' lvPayment row's Tag as an RcCode and require intPayKey to be non-zero. That row feeds the pay
' page, the receipt lookups and sbTranPrint. Links carry either an AES-encrypted query or an MD5
' hash.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmConfigMyPage
    Inherits frm00ShowDialog

    '매장 삭제
    Private Sub btnShopRemove_Click(sender As Object, e As EventArgs) Handles btnShopRemove.Click
        ' An intKey of 0 is treated as no selection. Key 1 is refused in the next check as the
        ' main shop.
        If (intKey = 0) Then
            ShowMsg("삭제할 매장을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If (intKey = 1) Then
            ShowMsg("대표 매장은 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Only an explicit No cancels. Any other dialog result goes on to the delete.
        If (ShowMsg("선택한 매장을 삭제하시겠습니까?" + vbCrLf + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No) Then
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            '삭제
            If (CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_SHOPINFO_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@ShopKey", intKey))) > 0) Then
                intKey = 0
                fnAddWorking(WORK_DELETE, "[설정] 매장 삭제", 0, 0, 0, 0, False)
                ShowMsg("선택한 매장이 삭제되었습니다.", MsgBoxStyle.Information)
                update_shop()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnShopUp_Click(sender As Object, e As EventArgs) Handles btnShopUp.Click
        If (intKey = 0) Or lvShop.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 매장을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intKey2 As Integer = 0
            ' The top item (index 0) has no neighbour above, so the click does nothing. Both
            ' handlers send the selected key as @Key1 and the neighbour's ShopKey as @Key2 to the
            ' same swap procedure.
            If (lvShop.SelectedItems(0).Index > 0) Then
                '위에 매장의 키
                intKey2 = RcCode.fnCtype(lvShop.Items(lvShop.SelectedItems(0).Index - 1).Tag).fnCodeRow("ShopKey")
                '순서 변경 쿼리
                fnGetExecProcScalar(SV_MAIN, "CS_USER_SHOPINFO_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlParameter("@Key1", intKey), New SqlParameter("@Key2", intKey2))
                update_shop()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' The cursor is reset here even though this handler never sets the wait cursor.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnShopDown_Click(sender As Object, e As EventArgs) Handles btnShopDown.Click
        If (intKey = 0) Or lvShop.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 매장을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intKey2 As Integer = 0
            ' The last item has no neighbour below, so nothing is swapped for it.
            If (lvShop.SelectedItems(0).Index < lvShop.Items.Count - 1) Then
                '아래 매장의 키
                intKey2 = RcCode.fnCtype(lvShop.Items(lvShop.SelectedItems(0).Index + 1).Tag).fnCodeRow("ShopKey")
                '순서 변경 쿼리
                fnGetExecProcScalar(SV_MAIN, "CS_USER_SHOPINFO_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlParameter("@Key1", intKey), New SqlParameter("@Key2", intKey2))
                update_shop()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '사용자 이름 실명인증
    Private Sub btnUserNameAuth_Click(sender As Object, e As EventArgs) Handles btnUserNameAuth.Click
        ' update_info is called only when fnAuthRealName returns True.
        If (fnAuthRealName(0, "")) Then
            update_info()
        End If
    End Sub

    Private Sub btnCopyUserCode_Click(sender As Object, e As EventArgs) Handles btnCertification.Click
        ' The query holds ProjectKey=15 and the head user key, not the logged-in user key,
        ' AES-encrypted before it is put in the link.
        RcUserLib.fnShowWebPage($"https://crm-pay.example/pay/certification.aspx?q={RcUserLib.fnGetEncryptAES($"ProjectKey=15&UserKey={VARS_LOGIN_HEADUSER_KEY}", "YOUR_AES_KEY")}")
    End Sub

    '선택된 열의 키값
    Private Sub lvPayment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayment.SelectedIndexChanged
        ' Caches the selected row's PayKey in intPayKey, which every payment button checks before
        ' acting.
        intPayKey = lvPayment.fnSelectKey("PayKey")
    End Sub

    '신청건 결제
    Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click
        ' Both the cached key and an actual selection are required, because intPayKey can keep its
        ' value after the list loses its selection.
        If (intPayKey = 0) Or lvPayment.SelectedItems.Count = 0 Then
            ShowMsg("신청 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            With lvPayment
                ' The checks run in order: paid, then cancelled, then refunded, then zero amount.
                ' Only a row that fails all four reaches the pay page.
                If (.fnSelectKey("PayTF")) Then
                    ShowMsg("이미 결제한 거래 내역입니다.", MsgBoxStyle.Exclamation)
                ElseIf (.fnSelectKey("CancelTF")) Then
                    ShowMsg("취소 처리된 거래 내역입니다.", MsgBoxStyle.Exclamation)
                ElseIf (.fnSelectKey("RefundTF")) Then
                    ShowMsg("환불 처리된 거래 내역입니다.", MsgBoxStyle.Exclamation)
                ElseIf (CInt(.fnSelectKey("ReqPrice")) = 0) Then
                    ShowMsg("결제할 금액이 없습니다.", MsgBoxStyle.Exclamation)
                Else
                    ' The values are joined with no separators, so user key 7 and pay key 42 hash
                    ' the text "15742" followed by the salt.
                    Dim hash = RcUserLib.fnGetMD5("15" & VARS_LOGIN_USER_KEY & intPayKey & "YOUR_PAY_HASH_SALT")
                    ' The pay method is fixed to card here, and the hash travels inside the
                    ' encrypted query.
                    Dim fwd = "q=" & RcUserLib.fnGetEncryptAES($"ProjectKey=15&PayKey={intPayKey}&PayMethod=카드&hash={hash}", "YOUR_AES_KEY")
                    Dim url = "https://crm-pay.example/pay/?" & fwd
                    RcUserLib.fnShowWebPage(url)
                    Dim frm = New frmSmsPayResult(intPayKey, .fnSelectKey("UserName"), .fnSelectKey("UserMobile"), .fnSelectKey("PayDivName"), .fnSelectKey("ReqPrice"), url)
                    ' The dialog is modal, so the payment status check below runs only after the
                    ' user closes it.
                    frm.ShowDialog()
                    ' A positive count from the pay-check procedure is taken as proof of payment.
                    ' Only then is update_payment called.
                    If (CInt(fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK", New SqlParameter("@ProjectKey", 15), New SqlParameter("@PayKey", intPayKey))) > 0) Then
                        ShowMsg("결제가 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
                        update_payment()
                    Else
                        ShowMsg("결제 처리가 되지 않았습니다.", MsgBoxStyle.Information)
                    End If
                End If
            End With
        Catch ex As Exception
            ' No Finally is used here because this handler never changes the cursor.
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '거래 영수증 확인
    Private Sub btnPgReceipt_Click(sender As Object, e As EventArgs) Handles btnPgReceipt.Click
        ' Selection guard, the same as in btnPay_Click.
        If (intPayKey = 0) Or lvPayment.SelectedItems.Count = 0 Then
            ShowMsg("결제 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim strUrl As String = ""
        Dim strReceiptUrl As String = ""
        Dim strOid As String = ""
        Dim strTid As String = ""
        Dim dtmPayDate As DateTime
        Dim dtmToday As DateTime = Now

        Dim row As RcCode
        Try
            row = RcCode.fnCtype(lvPayment.SelectedItems(0).Tag)
            strReceiptUrl = row.fnCodeRow("ReceiptUrl").ToString
            strOid = row.fnCodeRow("Oid").ToString
            strTid = row.fnCodeRow("Tid").ToString
            ' If PayDate cannot be converted to DateTime, the exception is reported through the
            ' Catch below.
            dtmPayDate = row.fnCodeRow("PayDate")

            ' A stored receipt URL takes priority over every PG lookup below, whatever the row's
            ' pay state.
            If (strReceiptUrl.Length > 0) Then
                RcUserLib.fnShowWebPage(strReceiptUrl)
            Else
                ' Only rows that are paid with a positive PayPrice get a receipt. Every other row
                ' gets the message at the else.
                If (row.fnCodeRow("PayTF") And row.fnCodeRow("PayPrice") > 0) Then
                    ' For this pay method, tax-invoice flags are checked first, then cash-receipt
                    ' flags. A link is built only for an issued cash receipt that has an order id.
                    If (row.fnCodeRow("PayMethod").ToString = "무통장") Then
                        If (row.fnCodeRow("TaxTF")) Then
                            ShowMsg("국세청 홈택스에서 발행된 계산서를 확인할 수 있습니다.", MsgBoxStyle.Information)
                        ElseIf (row.fnCodeRow("TaxReqTF")) Then
                            ShowMsg("세금계산서 발행 대기중입니다. 익월초 영업일에 일괄 발행됩니다.", MsgBoxStyle.Information)
                        ElseIf (row.fnCodeRow("CashTF")) Then
                            If (strOid.Length = 0) Then
                                ShowMsg("국세청 홈택스에서 발행된 현금영수증을 확인할 수 있습니다.", MsgBoxStyle.Information)
                            Else
                                strUrl = "http://pg.dacom.net/transfer/cashreceipt.jsp?orderid=" & strOid & "&mid=YOUR_PG_MERCHANT_ID&servicetype=SC0100"
                            End If
                        ElseIf (row.fnCodeRow("CashReqTF")) Then
                            ShowMsg("현금영수증 발행 대기중입니다. 영업일 기준 1~2일 후 자동 발행됩니다.", MsgBoxStyle.Information)
                        Else
                            ShowMsg("영수증을 확인할 수 없습니다.", MsgBoxStyle.Information)
                        End If
                    ElseIf (row.fnCodeRow("PayMethod").ToString = "SC0040" Or row.fnCodeRow("PayMethod").ToString = "SC0030") Then
                        'SC0030 : 계좌이체
                        'SC0040 : 가상계좌
                        If (strOid.Length > 0) Then
                            ' These two methods use the order id with the SC0040 service type and
                            ' a fixed sequence number.
                            strUrl = "http://pg.dacom.net/transfer/cashreceipt.jsp?orderid=" & strOid & "&mid=YOUR_PG_MERCHANT_ID&servicetype=SC0040&seqno=001"
                        Else
                            ShowMsg("영수증을 확인할 수 없습니다.", MsgBoxStyle.Exclamation)
                        End If
                    Else
                        ' Any other method is looked up by transaction id. The authdata is an MD5
                        ' of merchant id, tid and merchant key, concatenated.
                        If (strTid.Length > 0) Then
                            strUrl = "http://pgweb.dacom.net/pg/wmp/etc/jsp/Receipt_Link.jsp?mertid=YOUR_PG_MERCHANT_ID&tid=" & strTid & "&authdata=" & RcUserLib.fnGetMD5("YOUR_PG_MERCHANT_ID" & strTid & "YOUR_PG_MERCHANT_KEY")
                        Else
                            ShowMsg("영수증을 확인할 수 없습니다.", MsgBoxStyle.Exclamation)
                        End If
                    End If
                    ' strUrl stays empty in every branch that only shows a message, so no page
                    ' opens for those.
                    If (strUrl.Length > 0) Then
                        RcUserLib.fnShowWebPage(strUrl)
                    End If
                Else
                    ShowMsg("결제한 거래만 영수증 확인이 가능합니다.", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    '카드 영수증 확인
    Private Sub btnReceipt_Click(sender As Object, e As EventArgs) Handles btnReceipt.Click
        '카드전표
        If (intPayKey = 0) Or lvPayment.SelectedItems.Count = 0 Then
            ShowMsg("결제 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim row As RcCode
            row = RcCode.fnCtype(lvPayment.SelectedItems(0).Tag)
            ' This receipt uses the same paid and positive-price rule as btnPgReceipt_Click. The
            ' same MD5 hash as the pay page goes in the Hash parameter.
            If (row.fnCodeRow("PayTF") And row.fnCodeRow("PayPrice") > 0) Then
                Dim hash = RcUserLib.fnGetMD5("15" & VARS_LOGIN_USER_KEY & intPayKey & "YOUR_PAY_HASH_SALT")
                RcUserLib.fnShowWebPage($"https://crm-pay.example/pay/receipt.aspx?projKey=15&payKey={intPayKey}&Hash={hash}")
            Else
                ShowMsg("결제한 거래만 영수증 확인이 가능합니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Statement variant: it has no validity period.
    ''' </summary>
    Private Sub btnTranReceipt_Click(sender As Object, e As EventArgs) Handles btnTranReceipt.Click
        '거래명세서
        sbTranPrint("거래명세표", "납품일자", "", "아래와 같이 계산합니다.")
    End Sub

    ''' <summary>
    ''' Estimate variant: the validity text is one month.
    ''' </summary>
    Private Sub btnTranEstimate_Click(sender As Object, e As EventArgs) Handles btnTranEstimate.Click
        '견적서
        sbTranPrint("견적서", "견적일자", "1개월", "아래와 같이 견적합니다.")
    End Sub

    '거래명세서, 견적서 출력
    Private Sub sbTranPrint(strPrintTitle As String, strPrintPayDate As String, strValidDate As String, strPayMessage As String)
        ' Selection guard shared by both print buttons.
        If (intPayKey = 0) Or lvPayment.SelectedItems.Count = 0 Then
            ShowMsg("결제 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim tran As TranPrint = New TranPrint(Me.Icon, strPrintTitle, strPrintPayDate, "", False)
            Dim row As RcCode = RcCode.fnCtype(lvPayment.SelectedItems(0).Tag)

            tran.BuyerNum = ""
            ' Buyer fields come from the logged-in user's globals, not from the payment row, and
            ' the buyer number is left blank.
            tran.BuyerCompany = VARS_LOGIN_COMPANY_TITLE
            tran.BuyerName = VARS_LOGIN_USER_NAME
            tran.BuyerTel = VARS_LOGIN_USER_MOBILE

            tran.BuyerPayDate = CDate(row.fnCodeRow("PayDate")).ToString("yyyy년 MM월 dd일")
            tran.BuyerValidDate = strValidDate
            tran.BuyerPayMessage = strPayMessage

            Dim row2 = New TranItem()
            ' ReqPrice is taken as VAT-inclusive. Dividing by 1.1 and assigning to Integer rounds
            ' the result. For 11000 this gives supply 10000 and VAT 1000. For 10000 it gives 9091
            ' and VAT 909.
            Dim intReqPrice As Integer = row.fnCodeRow("ReqPrice") / 1.1
            row2.ProductName = row.fnCodeRow("PayDivName").ToString
            row2.ProductStd = row.fnCodeRow("PayOption").ToString
            row2.PriceOne = intReqPrice
            row2.PriceSum = intReqPrice
            ' The uncollected amount is requested minus paid, so a fully paid row shows 0.
            row2.UnCollect = row.fnCodeRow("ReqPrice") - row.fnCodeRow("PayPrice")
            row2.PriceVat = row.fnCodeRow("ReqPrice") - intReqPrice
            tran.add(row2)
            row = Nothing

            ' The seller lookup has its own Try, so a failed query is reported and the document
            ' still prints, only without seller data.
            Try
                ' This assigns dt, which is not declared in this method, so its previous contents
                ' are replaced.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "PJ_PublicServiceDB..USP_BRINETEC_INFO_SELECT")
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        tran.SellerNum = CStr(dr("BrinetecNum"))
                        tran.SellerCompany = CStr(dr("BrinetecCompany"))
                        tran.SellerOwner = CStr(dr("BrinetecOwner"))

                        tran.SellerDojang = RcUserLib.fnConvertDBByteToImage(dr("BrinetecDojang"))

                        tran.SellerAddress = CStr(dr("BrinetecAddress"))

                        tran.SellerType = CStr(dr("BrinetecType"))
                        tran.SellerItem = CStr(dr("BrinetecItem"))
                        tran.SellerEmail = CStr(dr("BrinetecEmail"))
                        tran.SellerTel = ""
                        tran.SellerBank = ""
                        ' Only the first returned row is used. Phone and bank are always printed
                        ' blank.
                        Exit For
                    Next
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try

            tran.sbPrintDocument()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '부가서비스 회원 만료시 경고 클릭
    Private Sub chkEndMemberAlertTF_CheckedChanged() Handles chkEndMemberAlertTF.CheckedChanged
        ' The day-gap combo can only be edited while the expiry alert is on.
        cboEndMemberDayGap.Enabled = chkEndMemberAlertTF.Checked
    End Sub

    '부가서비스 AI 심층 DM 발송 리포트 클릭
    Private Sub chkPremiumReportTF_CheckedChanged() Handles chkPremiumReportTF.CheckedChanged
        ' All three report options follow the master checkbox, and are disabled whenever it is
        ' unchecked.
        chkPremiumReport1.Enabled = chkPremiumReportTF.Checked
        chkPremiumReport2.Enabled = chkPremiumReportTF.Checked
        chkPremiumReport3.Enabled = chkPremiumReportTF.Checked
    End Sub

End Class
