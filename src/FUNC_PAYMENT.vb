' Reprints a member's payment receipt. The payment rows are looked up by one of three keys: a
' card-terminal record key, a transaction key or an order id. Each row becomes an item in a hidden
' ListView, and the pay, sale and unpaid amounts are summed. That data then goes to one of two
' printers. KsNetPrint is used when KSNET is valid and the print setting is on; PrintReceipt is
' used otherwise. The function returns False only when no key is given. Every other path returns
' True, and any errors are passed to fnErrorReport.
Imports System.Data.SqlClient
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_WORKLOG
Imports RenriLia.FUNC_COMMON
Imports RenriLia.VARS

Module FUNC_PAYMENT
    ''' <summary>
    ''' strMoid defaults to an empty string. A positive key of any kind enables the lookup.
    ''' </summary>
    Public Function fnMemberPaymentPrintReceipt(frmOwner As Form, intMemberKey As Integer, intTransactionKey As Integer, intKsCatKey As Integer, Optional strMoid As String = "") As Boolean
        ' With all three keys absent there is nothing to look up, so the user is warned and
        ' nothing is printed.
        If intTransactionKey = 0 And intKsCatKey = 0 And strMoid.Length = 0 Then
            ShowMsg("선택한 거래는 영수증을 재출력할 수 없는 거래입니다.", Constants.vbExclamation)
            Return False
        End If

        Dim intPayPrice As Integer = 0
        Dim intSalePrice As Integer = 0
        Dim intUnPayPrice As Integer = 0

        ' Stays at the current time when no rows come back, so a receipt printed with no items
        ' shows the print moment as its date.
        Dim dtmPayDate As DateTime = Now
        Dim strPayMethod As String = ""
        Dim strPaymentUserName As String = ""
        Dim blnRefundTF As Boolean = False

        ' Off-screen ListView used only as an item container for the printers; its one blank
        ' column exists so items can be added.
        Dim lvPrint As New ListView
        lvPrint.Columns.Add("")

        Try

            'Get PayInfo
            If intKsCatKey > 0 Or intTransactionKey > 0 Or strMoid.Length > 0 Then
                Dim dtPayInfo As DataTable
                ' Priority order is card-terminal key, then transaction key, then order id; only
                ' the first positive one is queried.
                If intKsCatKey > 0 Then
                    dtPayInfo = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_PAYMENT_KSCAT_SELECT",
                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlParameter("@KsCatKey", intKsCatKey)
                    )
                ElseIf intTransactionKey > 0 Then
                    dtPayInfo = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_PAYMENT_TRANSACTION_SELECT",
                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlParameter("@TransactionKey", intTransactionKey)
                    )
                Else
                    dtPayInfo = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_PAYMENT_INNOPAY_SELECT",
                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlParameter("@Moid", strMoid)
                    )
                End If

                ' Paired with EndUpdate in the Finally block.
                lvPrint.BeginUpdate()
                lvPrint.Items.Clear()

                If dtPayInfo.Rows.Count > 0 Then
                    For Each drPayInfo As DataRow In dtPayInfo.Rows
                        ' Each item's Tag holds an RcCode whose fourth argument is the list price
                        ' rebuilt from its parts, e.g. pay 8000 + sale 2000 + unpaid 0 = 10000.
                        lvPrint.Items.Add("", 0).Tag = New RiverControl.RcCode(drPayInfo("ProductName"),
                            drPayInfo("ProductKey"),
                            drPayInfo("PayCount"),
                            drPayInfo("PayPrice") + drPayInfo("SalePrice") + drPayInfo("UnPayPrice"),
                            0,
                            drPayInfo("ProductType"),
                            0, 0, 0, 0, 0, 0,
                            drPayInfo("OptionName"),
                            drPayInfo("SalePrice"),
                            drPayInfo("UnPayPrice"),
                            drPayInfo("TaxFreeTF")
                            )
                        ' Amounts accumulate across all rows, while date, method, cashier name and
                        ' refund flag are overwritten on each row, so the last row's values win.
                        intPayPrice += drPayInfo("PayPrice")
                        intSalePrice += drPayInfo("SalePrice")
                        intUnPayPrice += drPayInfo("UnPayPrice")
                        dtmPayDate = drPayInfo("PayDate")
                        strPayMethod = drPayInfo("PayMethod")
                        strPaymentUserName = drPayInfo("PaymentUserName")
                        blnRefundTF = drPayInfo("RefundTF")
                    Next
                End If
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_PAYMENT:fnMemberPaymentPrintReceipt:1", ex)
        Finally
            lvPrint.EndUpdate()
        End Try

        ' Kept in a separate Try so printing is still attempted with whatever was collected if the
        ' lookup failed.
        Try
            'Print Receipt
            If VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                Dim KSClass As New KsNetPrint(frmOwner.Handle)
                KSClass.fnSetMemberKey = intMemberKey
                KSClass.fnSetListView(lvPrint)
                KSClass.strPayUserName = strPaymentUserName

                ' A card-terminal key reprints from the stored terminal record; otherwise the
                ' receipt is rebuilt from the summed amounts.
                If intKsCatKey > 0 Then
                    KSClass.fnInitRePrintInfo(intKsCatKey)
                    If KSClass.fnKsNetPrint() Then
                        fnAddWorking(WORK_RUN, "영수증 재출력(KSNET)", intMemberKey, 0, 0, 0, False)
                    End If
                Else
                    ' "X1" is sent for a normal payment and "Y1" when the last row was a refund.
                    Dim strECRType As String = "X1"
                    If blnRefundTF Then strECRType = "Y1"
                    KSClass.intAmount = intPayPrice
                    KSClass.intPriceSale = intSalePrice
                    KSClass.intPriceUnPay = intUnPayPrice
                    ' The pay date is sent as a 12-character yyMMddHHmmss string. The log entry is
                    ' written only when the print call reports success.
                    If KSClass.fnKsNetPrintWithoutTran(strECRType, dtmPayDate.ToString("yyMMddHHmmss")) Then
                        fnAddWorking(WORK_RUN, "영수증 재출력", intMemberKey, 0, 0, 0, False)
                    End If
                End If
            Else
                Dim printDocument As PrintReceipt
                ' The PrintReceipt constructor is chosen by whether any rows were found; with
                ' none, empty product fields and zero amounts are passed.
                If lvPrint.Items.Count > 0 Then
                    printDocument = New PrintReceipt(intMemberKey, lvPrint, dtmPayDate, strPayMethod, strPaymentUserName, 0, 0, True)
                Else
                    printDocument = New PrintReceipt(intMemberKey, "", "", 0, 0, 0, True, dtmPayDate, strPayMethod, strPaymentUserName, 0, 0, True)
                End If

                ' KsNetPrint is used here only to load the stored card approval data, which is
                ' copied field by field onto the receipt.
                If intKsCatKey > 0 Then
                    Dim KSClass As New KsNetPrint(frmOwner.Handle)
                    KSClass.fnInitRePrintInfo(intKsCatKey)
                    printDocument.strCode = KSClass.strCode
                    printDocument.intInstallment = KSClass.intInstallment
                    printDocument.intConsumer = KSClass.intConsumer
                    printDocument.intAmount = KSClass.intAmount
                    printDocument.intAmountTaxFree = KSClass.intAmountTaxFree
                    printDocument.intPriceSale = KSClass.intPriceSale
                    printDocument.intPriceUnPay = KSClass.intPriceUnPay
                    printDocument.strResultAuthDateFull = KSClass.strResultAuthDateFull
                    printDocument.strResultAuthDate = KSClass.strResultAuthDate
                    printDocument.strResultAuthNum = KSClass.strResultAuthNum
                    printDocument.strResultVanTR = KSClass.strResultVanTR
                    printDocument.strResultCreditComFull = KSClass.strResultCreditComFull
                    printDocument.strResultCreditCom = KSClass.strResultCreditCom
                    printDocument.strResultCreditNum = KSClass.strResultCreditNum
                End If

                printDocument.sbPrintDocument()
                ' Logged after sbPrintDocument returns; its outcome is not checked.
                fnAddWorking(WORK_RUN, "영수증 재출력", intMemberKey, 0, 0, 0, False)
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_PAYMENT:fnMemberPaymentPrintReceipt", ex)
        End Try

        Return True
    End Function

End Module
