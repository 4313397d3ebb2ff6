' These handlers belong to the member payment form and cover four jobs: printing a transaction
' receipt, polling and cancelling a pending InnoPay payment, a numeric keypad for a free-amount
' sale, and adding that amount as a line. Receipt printing fills a frmTranReceiptPublish dialog in
' a fixed order: print settings, buyer details, seller details, then item rows from arrSelected.
' It then routes the result to print, fax or SMS. The InnoPay timer re-queries the payment row
' each tick until a final status arrives, then hands off to sbPayProcess. All three database reads
' reuse the form's shared dt field, so each query overwrites the previous result.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try

            ' The dialog is created before any query so that every later step, even one whose Try
            ' block fails, still has a receipt to fill and show.
            Dim frmPrint As New frmTranReceiptPublish(My.Resources.vitamin_icon)

            ' Each query has its own Try, so a failed settings read is reported and the receipt
            ' still opens with whatever defaults frmPrint holds.
            Try
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRINT_TRANRECEIPT_SELECT",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                )

                ' If several rows come back, each pass overwrites the same properties, so the last
                ' row's values win.
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        frmPrint.fnSetPrintItemAddrTF(dr("PrintItemAddrTF"))
                        frmPrint.fnSetPrintItemPayDateTF(dr("PrintItemPayDateTF"))
                        frmPrint.fnSetPrintItemValidDateTF(dr("PrintItemValidDateTF"))
                        frmPrint.fnSetPrintItemSellerBankTF(dr("PrintItemSellerBankTF"))
                        frmPrint.fnSetContainVatTF(dr("ContainVatTF"))

                        frmPrint.strBuyerValidDate = dr("DefaultBuyerValidDate").ToString
                        frmPrint.strBuyerPayMessage = dr("DefaultBuyerPayMessage").ToString
                        frmPrint.strEtcMemo = dr("DefaultEtcMemo").ToString

                        ' Only the presence of a watermark value is used; the path is built from
                        ' the user key. For example, key 1234 gives folder "4" (1234 Mod 10) and
                        ' file "wmt_1234.jpg".
                        If dr("WatermarkImage").ToString.Length > 0 Then
                            frmPrint.strTranWatermarkImage = fnFilesUrl("http://files.example/Service/RenriLia/") & "image/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/wmt_" & VARS.VARS_LOGIN_USER_KEY & ".jpg"
                        End If
                    Next
                Else
                    ' With no print-settings row for the user, split printing is turned off and
                    ' the other flags keep frmPrint's defaults.
                    frmPrint.fnSetSplitPrintTF(False)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try

            frmPrint.fnSetDocumentType(2)

            frmPrint.BuyerNum = UcSideMemberInfo1.fnGetCompanyNum
            frmPrint.BuyerCompany = UcSideMemberInfo1.fnGetCompanyTitle
            frmPrint.BuyerName = UcSideMemberInfo1.fnGetMemberName & " " & UcSideMemberInfo1.fnGetCallName
            frmPrint.BuyerTel = UcSideMemberInfo1.fnGetMemberMobile
            frmPrint.BuyerAddr = UcSideMemberInfo1.fnGetMemberAddr
            frmPrint.BuyerFax = UcSideMemberInfo1.fnGetMemberFax
            ' The file name carries the member key and a minute-resolution timestamp, so two
            ' receipts for the same member in the same minute get the same path. The fax and SMS
            ' branches below reuse this path.
            frmPrint.BuyerFaxFileName = VARS.VARS_PATH & "\temp\fax_" & intMemberKey & "_" & Now.ToString("yyyyMMddHHmm") & ".jpg"

            ' Korean year/month/day format; the item loops below assign the same value again for
            ' each item.
            frmPrint.BuyerPayDate = Now.ToString("yyyy년 MM월 dd일")

            Try
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT",
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                    )

                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        frmPrint.SellerNum = dr("BusinessNum").ToString
                        frmPrint.SellerCompany = dr("CompanyTitle").ToString
                        frmPrint.SellerOwner = dr("OwnerName").ToString
                        If dr("DojangImage").ToString.Length > 0 Then
                            ' The seal image is downloaded from the same per-user folder scheme as
                            ' the watermark, using the "dojang_" prefix.
                            frmPrint.SellerDojang = RcUserLib.fnGetUrlImage(fnFilesUrl("http://files.example/Service/RenriLia/") & "image/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/dojang_" & VARS.VARS_LOGIN_USER_KEY & ".jpg")
                        End If
                        frmPrint.SellerAddress = dr("CompanyAddress").ToString
                        frmPrint.SellerType = dr("BusinessType").ToString
                        frmPrint.SellerItem = dr("BusinessItem").ToString
                        frmPrint.SellerEmail = dr("eSeroEmail").ToString
                        ' The seller phone comes from the logged-in user's mobile, not from the
                        ' company row.
                        frmPrint.SellerTel = RcUserLib.fnFormatPhoneNumber(VARS.VARS_LOGIN_USER_MOBILE)

                        ' Name, account and owner are joined with spaces and trimmed. A blank
                        ' first or last part leaves no outer space, but a blank middle part still
                        ' leaves a double space.
                        frmPrint.SellerBank = (dr("BankName").ToString & " " & dr("BankAccount").ToString & " " & dr("BankOwner").ToString).Trim
                    Next
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try

            Dim tranItem As RiverControl.TranItem
            ' Holds the per-unit amount after sale and uncollected adjustments; it is reassigned
            ' for every item.
            Dim intSum As Long = 0

            Try
                ' More than 15 selected items are collapsed into at most two summary rows. Fifteen
                ' or fewer are printed one row per item.
                If arrSelected.Count > 15 Then
                    tranItem = New RiverControl.TranItem
                    tranItem.ProductDiv = "과세"
                    tranItem.ProductStd = ""
                    tranItem.Count = ""
                    tranItem.PriceOne = 0
                    tranItem.PriceSum = 0
                    tranItem.PriceVat = 0
                    tranItem.PriceTotal = 0
                    tranItem.UnCollect = 0
                    Dim tranItemFree As New RiverControl.TranItem
                    tranItemFree.ProductDiv = "면세"
                    tranItemFree.ProductStd = ""
                    tranItemFree.Count = ""
                    tranItemFree.PriceOne = 0
                    tranItemFree.PriceSum = 0
                    tranItemFree.PriceVat = 0
                    tranItemFree.PriceTotal = 0
                    tranItemFree.UnCollect = 0

                    ' In both branches fnCode(0) is the product DataRow, 3 the count, 4 the unit
                    ' price, 5 the sale amount and 6 the uncollected amount; items whose fnCode(0)
                    ' is Nothing are skipped.
                    For Each item As RcCode In arrSelected
                        Dim dr As DataRow
                        If item.fnCode(0) IsNot Nothing Then
                            dr = item.fnCode(0)
                            If tranItem.ProductName.Length = 0 Then
                                ' Only the first item with a row names the summary. With 16 items
                                ' this reads "<first product name> 외 15건", i.e. "and 15 more".
                                tranItem.ProductName = dr("ProductName") & " 외 " & arrSelected.Count - 1 & "건"
                            End If

                            If dr("TaxFreeTF") = True Then
                                ' Assigning to a Long rounds the Double quotient. For example,
                                ' price 11000 with sale 0 and uncollected 0 gives 10000 per unit.
                                ' At count 2 that adds 20000 to PriceSum, 2000 to PriceVat and
                                ' 22000 to PriceTotal.
                                intSum = ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) / 1.1)
                                With tranItem
                                    .PriceOne += intSum
                                    .PriceSum += (intSum * item.fnCode(3))
                                    .PriceVat += (((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) - intSum) * item.fnCode(3))
                                    .PriceSale += item.fnCode(5)
                                    .PriceTotal += ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) * item.fnCode(3))
                                    .UnCollect += item.fnCode(6)
                                End With
                            Else
                                ' For these rows the adjusted price is taken whole, with no 1.1
                                ' split.
                                intSum = item.fnCode(4) - item.fnCode(5) + item.fnCode(6)

                                With tranItemFree
                                    .PriceOne += intSum
                                    .PriceSum += (intSum * item.fnCode(3))
                                    .PriceVat &= "0"
                                    .PriceSale += item.fnCode(5)
                                    .PriceTotal += ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) * item.fnCode(3))
                                    .UnCollect += item.fnCode(6)
                                End With
                            End If

                            If tranItem.EtcMemo.Length = 0 Then
                                tranItem.EtcMemo = ""
                            End If

                            frmPrint.BuyerPayDate = Now.ToString("yyyy년 MM월 dd일")
                        End If
                    Next
                    ' The first summary row is always added; the second is added only when its
                    ' PriceTotalInt is above zero.
                    frmPrint.add(tranItem)

                    If tranItemFree.PriceTotalInt > 0 Then
                        frmPrint.add(tranItemFree)
                    End If
                Else
                    For Each item As RcCode In arrSelected
                        Dim dr As DataRow
                        If item.fnCode(0) IsNot Nothing Then
                            tranItem = New RiverControl.TranItem
                            dr = item.fnCode(0)

                            ' ProductType 0 to 4 map to the labels sale, period, coupon, time and
                            ' rental. Any other value leaves ProductDiv at its default.
                            Select Case CInt(dr("ProductType"))
                                Case 0
                                    tranItem.ProductDiv = "판매"
                                Case 1
                                    tranItem.ProductDiv = "기간"
                                Case 2
                                    tranItem.ProductDiv = "쿠폰"
                                Case 3
                                    tranItem.ProductDiv = "시간"
                                Case 4
                                    tranItem.ProductDiv = "대여"
                            End Select

                            tranItem.ProductName = dr("ProductName")
                            tranItem.ProductOption = item.fnCode(2)
                            tranItem.ProductStd = dr("StdName")
                            tranItem.Count = item.fnCode(3)

                            ' The same split as the summary branch, but per item. Price 5500 with
                            ' sale 500 and uncollected 0 gives a 5000 gross, a 4545 net (4545.45
                            ' rounded) and 455 VAT per unit.
                            If dr("TaxFreeTF") = True Then
                                intSum = ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) / 1.1)
                                tranItem.PriceOne = intSum
                                tranItem.PriceSum = (intSum * item.fnCode(3))
                                tranItem.PriceVat = ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) - intSum) * item.fnCode(3)
                                tranItem.PriceSale = item.fnCode(5)
                                tranItem.PriceTotal = ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) * item.fnCode(3))
                                tranItem.UnCollect = item.fnCode(6)

                            Else
                                intSum = item.fnCode(4) - item.fnCode(5) + item.fnCode(6)
                                tranItem.PriceOne = intSum
                                tranItem.PriceSum = (intSum * item.fnCode(3))
                                tranItem.PriceVat = "0"
                                tranItem.PriceSale = item.fnCode(5)
                                tranItem.PriceTotal = ((item.fnCode(4) - item.fnCode(5) + item.fnCode(6)) * item.fnCode(3))
                                tranItem.UnCollect = item.fnCode(6)
                            End If

                            tranItem.EtcMemo = ""

                            frmPrint.add(tranItem)
                            frmPrint.BuyerPayDate = Now.ToString("yyyy년 MM월 dd일")
                        End If
                    Next
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try

            ' Only an OK result acts. Result 0 (printer) needs nothing here, 1 opens the fax
            ' dialog and 2 sends an SMS; both use BuyerFaxFileName.
            If frmPrint.ShowDialog = DialogResult.OK Then
                Select Case frmPrint.fnGetResult
                    Case 0
                        '프린터 출력
                    Case 1
                        Dim frmFax As New frmFaxSend(intMemberKey, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile, UcSideMemberInfo1.fnGetMemberFax, frmPrint.fnGetPrintTitle, frmPrint.BuyerFaxFileName)
                        frmFax.ShowDialog()

                    Case 2
                        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, frmPrint.BuyerFaxFileName, True)

                End Select
            End If

            ' The dialog is disposed on every path that reaches this line, whatever its result.
            frmPrint.Dispose()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnInnoPayUrl_Click(sender As Object, e As EventArgs) Handles btnInnoPayUrl.Click
        ' Opens whatever URL was stored in the button's Tag when the payment link was set up.
        RcUserLib.fnShowWebPage(btnInnoPayUrl.Tag.ToString)
    End Sub

    ''' <summary>
    ''' Runs repeatedly while a payment is pending and looks up the transaction by innoRes.tranKey.
    ''' Ticks that find no row, an empty transSeq or another status change nothing, so polling
    ''' continues.
    ''' </summary>
    Private Sub TimerInnoPay_Tick(sender As Object, e As EventArgs) Handles TimerInnoPay.Tick
        Try
            dt = DBCONN.fnGetExecProcSelect(2, "CO_PG..CS_TRAN_SELECT_PAY",
                                            New SqlParameter("@ProjectKey", 15),
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@TranKey", innoRes.tranKey)
                                            )

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    If dr("transSeq").ToString.Length > 0 Then
                        If dr("status").ToString = "25" Then
                            ' The timer stops before the result is handled, so a later tick cannot
                            ' process the same completed transaction again.
                            TimerInnoPay.Stop()
                            If dr("pgResultCode").ToString = "0000" Then
                                Dim strPayName As String = ""

                                ' The payMethod code picks one of three pay-method labels: cash,
                                ' other or card. The card and other groups also supply a display
                                ' name for sbPayProcess, while the cash group passes an empty
                                ' name.
                                If dr("payMethod").ToString = "01" Or dr("payMethod").ToString = "07" Or dr("payMethod").ToString = "08" Then
                                    frmPayMethod.fnSetPayMethod("현금")
                                ElseIf dr("payMethod").ToString = "06" Or
                                    dr("payMethod").ToString = "10" Or
                                    dr("payMethod").ToString = "11" Or
                                    dr("payMethod").ToString = "12" Or
                                    dr("payMethod").ToString = "13" Or
                                    dr("payMethod").ToString = "14" Then
                                    frmPayMethod.fnSetPayMethod("기타")
                                    strPayName = dr("PayMethodName").ToString
                                Else
                                    frmPayMethod.fnSetPayMethod("카드")
                                    strPayName = dr("cardName").ToString
                                End If

                                ' cardInstall is passed on as the second argument; a non-numeric
                                ' value throws here and is reported by the Catch.
                                sbPayProcess(strPayName, CInt(dr("cardInstall")))
                            Else
                                ' A failed payment shows the gateway's message and hides the
                                ' waiting panel. The timer is already stopped, so polling ends.
                                ShowMsg(dr("pgResultMsg").ToString, MsgBoxStyle.Exclamation)

                                pnlProcessingInnoPay.Visible = False
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the operator register the sale before the payment is confirmed, passing an empty pay
    ''' name and 0 to sbPayProcess.
    ''' </summary>
    Private Sub btnTranProcess_Click(sender As Object, e As EventArgs) Handles btnTranProcess.Click
        If ShowMsg("아직 결제 확인이 되지 않았습니다. 우선 판매 등록을 하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
            sbPayProcess("", 0)
            pnlProcessingInnoPay.Visible = False
        End If
    End Sub
    Private Sub btnTranCancelReq_Click(sender As Object, e As EventArgs) Handles btnTranCancelReq.Click
        If ShowMsg("결제 진행을 취소하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Try
            ' The scalar result is read as a count. Only a positive value shows the confirmation
            ' and hides the panel; zero leaves the panel up with no message.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(2, "CO_PG..CS_TRAN_UPDATE_CANCEL",
                                                                  New SqlParameter("@ProjectKey", 15),
                                                                  New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                  New SqlParameter("@TranKey", innoRes.tranKey)
                                                                  ))

            If intResult > 0 Then
                ShowMsg("결제 요청이 취소되었습니다. 구매자에게 거래를 더이상 진행하지 않도록 알려주세요.", MsgBoxStyle.Information)
                pnlProcessingInnoPay.Visible = False
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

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

    ''' <summary>
    ''' Drops the last digit of the current integer amount; for example, 1234 becomes "123".
    ''' </summary>
    Private Sub btnNumDelete_Click(sender As Object, e As EventArgs) Handles btnNumDelete.Click
        Try
            Dim strTemp As String = txtSumPrice.GetMoneyValueInt.ToString

            If strTemp.Length > 0 Then
                strTemp = strTemp.Substring(0, strTemp.Length - 1)

                txtSumPrice.SetMoneyValue = strTemp
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnNumInit_Click(sender As Object, e As EventArgs) Handles btnNumInit.Click
        txtSumPrice.SetMoneyValue = "0"
    End Sub

    ''' <summary>
    ''' Appends a digit to the integer value as text. The cap checks the current digit count, so
    ''' 123456789 (9 digits) still takes one more digit but 1234567890 does not.
    ''' </summary>
    Private Sub sbSumPriceAppend(ByVal intValue As Integer)
        Try
            Dim strTemp As String = txtSumPrice.GetMoneyValueInt.ToString

            If strTemp.Length < 10 Then
                strTemp &= intValue.ToString
                txtSumPrice.SetMoneyValue = strTemp
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Builds an ad-hoc line from the title and keypad amount without a product row. It adds the
    ''' line to arrSelected and refreshes the selection display through update_menu_selected.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim strMemo As String = txtProductTitle.Text

            If strMemo.Length = 0 Then
                ' An empty title is replaced with "단순 매출" (simple sale), so the line always has a
                ' name.
                strMemo = "단순 매출"
            End If

            ' The title, the value 1 and the keypad amount are passed to RcCode alongside fixed
            ' zero, empty and -1 arguments.
            Dim item As New RcCode(0, Nothing, strMemo, "", 1, txtSumPrice.GetMoneyValueInt, 0, 0, -1)
            arrSelected.Add(item)
            update_menu_selected()

            ' The inputs are cleared only after the line is added, so a failure leaves them in
            ' place for a retry.
            txtProductTitle.Text = ""
            txtSumPrice.SetMoneyValue = 0
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Both checkboxes re-run update_product so the product list reflects the new filter state.
    ''' </summary>
    Private Sub chkSetProductTF_CheckedChanged() Handles chkSetProductTF.CheckedChanged
        update_product()
    End Sub

    Private Sub chkSoldOutTF_CheckedChanged() Handles chkSoldOutTF.CheckedChanged
        update_product()
    End Sub
End Class
