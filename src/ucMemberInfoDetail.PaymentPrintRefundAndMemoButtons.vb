' Drives the payment and memo tabs of the member detail control: printing a transaction receipt,
' cancelling a KSNET card transaction, refunding, modifying and removing payments, exporting or
' printing the payment list, and selecting, filtering, adding and editing memos. All handlers
' share three fields: intMemberKey for the chosen member, intMemberDataKey for the selected
' payment or memo row, and intDisplayDataKey. After any successful change they set
' intDisplayDataKey to 0 and call update_info_detail to reload the view. sbTranPrint fills a
' receipt dialog from three stored-procedure queries and the member text boxes, then passes the
' dialog's result on to fax or SMS sending.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Requires a chosen member and a selected data key, then reads the TransactionKey from the Tag
    ''' of the first selected item in lvTarget. An empty selection there raises an exception, which
    ''' the outer Try reports.
    ''' </summary>
    Private Sub sbTranPrint(lvTarget As ListView)
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If


        If intMemberDataKey = 0 Then
            ShowMsg("출력할 판매 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Try
            ' The form is filled in stages before ShowDialog: print preset, buyer fields, seller
            ' fields, then the receipt lines. A later stage can overwrite a value set earlier,
            ' such as BuyerPayDate.
            Dim frmTran As New RiverControl.frmTranReceiptPublish(My.Resources.vitamin_icon)

            Try
                ' Print settings belong to the logged-in user. If several rows come back, each
                ' pass overwrites the same setters, so the last row's values win.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRINT_TRANRECEIPT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        frmTran.fnSetDocumentType(dr("TranReceiptPreset"))
                        frmTran.fnSetPrintTitle(dr("TranReceiptTitle").ToString)
                        frmTran.fnSetSplitPrintTF(dr("SplitPrintTF"))
                        frmTran.fnSetPrintItemAddrTF(dr("PrintItemAddrTF"))
                        frmTran.fnSetPrintItemPayDateTF(dr("PrintItemPayDateTF"))
                        frmTran.fnSetPrintItemValidDateTF(dr("PrintItemValidDateTF"))
                        frmTran.fnSetPrintItemSellerBankTF(dr("PrintItemSellerBankTF"))
                        frmTran.fnSetContainVatTF(dr("ContainVatTF"))
                        frmTran.strBuyerValidDate = dr("DefaultBuyerValidDate").ToString
                        frmTran.strBuyerPayMessage = dr("DefaultBuyerPayMessage").ToString
                        frmTran.strEtcMemo = dr("DefaultEtcMemo").ToString

                        ' The watermark URL is built only when the stored column is non-empty. The
                        ' folder is the user key mod 10: key 1234 gives folder 4 and file
                        ' wmt_1234.jpg.
                        If dr("WatermarkImage").ToString.Length > 0 Then
                            frmTran.strTranWatermarkImage = fnFilesUrl("http://images.example/Service/RenriLia/") & "image/" & (VARS_LOGIN_USER_KEY Mod 10) & "/wmt_" & VARS_LOGIN_USER_KEY & ".jpg"
                        End If
                    Next
                Else
                    ' With no preset row, split printing is switched off and the form keeps its
                    ' other defaults.
                    frmTran.fnSetSplitPrintTF(False)
                End If
            Catch ex As Exception

            End Try

            frmTran.BuyerNum = txtCompanyNum.Text
            frmTran.BuyerCompany = txtCompanyTitle.Text
            frmTran.BuyerName = txtMemberName.Text
            frmTran.BuyerTel = txtMobile1.Text
            ' The buyer address comes from the map button's Tag, not a text box. A Nothing Tag
            ' makes ToString throw, and the outer Catch reports it.
            frmTran.BuyerAddr = Me.btnMapView.Tag.ToString
            frmTran.BuyerFax = txtFaxNum.Text
            ' The same file path is later handed to fax sending and SMS sending. The name changes
            ' only per member and per minute, so two prints for one member within the same minute
            ' share a file name.
            frmTran.BuyerFaxFileName = VARS_PATH & "\temp\fax_" & intMemberKey & "_" & Now.ToString("yyyyMMddHHmm") & ".jpg"
            ' Today's date is only a fallback. Each transaction row below replaces it with that
            ' row's PayDate.
            frmTran.BuyerPayDate = Now.ToString("yyyy년 MM월 dd일")


            Try
                ' Seller details come from the user's company record. An error here is reported
                ' but does not stop the receipt from being shown.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        frmTran.SellerNum = dr("BusinessNum").ToString
                        frmTran.SellerCompany = dr("CompanyTitle").ToString
                        frmTran.SellerOwner = dr("OwnerName").ToString

                        If dr("DojangImage").ToString.Length > 0 Then
                            ' The seal image is fetched as an image from the same mod-10 folder
                            ' layout, with the prefix dojang_ and the user key.
                            frmTran.SellerDojang = RcUserLib.fnGetUrlImage(fnFilesUrl("http://images.example/Service/RenriLia/") & "image/" & (VARS_LOGIN_USER_KEY Mod 10) & "/dojang_" & VARS_LOGIN_USER_KEY & ".jpg")
                        End If

                        frmTran.SellerAddress = dr("CompanyAddress").ToString
                        frmTran.SellerType = dr("BusinessType").ToString
                        frmTran.SellerItem = dr("BusinessItem").ToString
                        frmTran.SellerEmail = dr("eSeroEmail").ToString
                        ' The seller phone is the logged-in user's mobile, not a column of the
                        ' company row.
                        frmTran.SellerTel = RcUserLib.fnFormatPhoneNumber(VARS_LOGIN_USER_MOBILE)
                        ' Bank name, account and owner are joined with spaces and the ends are
                        ' trimmed. If only the owner "X" is present, the result "  X" becomes "X";
                        ' if all three are empty, the result is "".
                        frmTran.SellerBank = String.Concat(dr("BankName").ToString, " ", dr("BankAccount").ToString, " ", dr("BankOwner").ToString).Trim
                    Next
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

            Dim intTransactionKey As Integer = RcCode.fnCtype(lvTarget.SelectedItems(0).Tag).fnCode("TransactionKey")
            ' Being a Long, lngCountDivision rounds every Double division result to a whole number
            ' when it is assigned. All later sums use that rounded unit price.
            Dim lngCountDivision As Long = 0


            Dim cTranItemVat As TranItem
            Dim cTranItemNonVat As TranItem

            Try
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_TRANSACTION_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@TransactionKey", intTransactionKey))
                If dt.Rows.Count > 0 Then
                    ' Above 15 rows, the transaction collapses into at most two summary lines,
                    ' labelled 과세 and 면세. With 15 or fewer rows, each row becomes its own receipt
                    ' line.
                    If dt.Rows.Count > 15 Then
                        cTranItemVat = New TranItem
                        cTranItemVat.ProductDiv = "과세"
                        cTranItemVat.ProductStd = ""
                        cTranItemVat.Count = ""
                        cTranItemVat.PriceOne = 0
                        cTranItemVat.PriceSum = 0
                        cTranItemVat.PriceVat = 0
                        cTranItemVat.PriceTotal = 0
                        cTranItemVat.PriceSale = 0
                        cTranItemVat.UnCollect = 0

                        cTranItemNonVat = New TranItem
                        cTranItemNonVat.ProductDiv = "면세"
                        cTranItemNonVat.ProductStd = ""
                        cTranItemNonVat.Count = ""
                        cTranItemNonVat.PriceOne = 0
                        cTranItemNonVat.PriceSum = 0
                        cTranItemNonVat.PriceVat = 0
                        cTranItemNonVat.PriceTotal = 0
                        cTranItemNonVat.PriceSale = 0
                        cTranItemNonVat.UnCollect = 0

                        For Each dr As DataRow In dt.Rows
                            ' Only the first row sets the summary name, because after that its
                            ' Length is non-zero. With 20 rows the name becomes "<first product> 외
                            ' 19건".
                            If cTranItemVat.ProductName.Length = 0 Then
                                cTranItemVat.ProductName = dr("ProductName") & " 외 " & (dt.Rows.Count - 1) & "건"
                            End If

                            ' Rows with TaxFreeTF true go to the 과세 line with a 1.1 split; the
                            ' other rows go to the 면세 line with no VAT amount.
                            If dr("TaxFreeTF") Then
                                ' Example: PayPrice 10000, UnPayPrice 0 and PayCount 3 give
                                ' 3333.33 / 1.1 = 3030.30, stored as 3030. Then PriceSum is 9090
                                ' and PriceVat is 10000 - 9090 = 910.
                                lngCountDivision = ((dr("PayPrice") + dr("UnPayPrice")) / dr("PayCount")) / 1.1

                                ' PriceOne adds up each row's unit price, so on the summary line
                                ' it holds a sum of unit prices, not a single unit price.
                                cTranItemVat.PriceOne += lngCountDivision
                                cTranItemVat.PriceSum += (lngCountDivision * dr("PayCount"))
                                cTranItemVat.PriceVat += ((dr("PayPrice") + dr("UnPayPrice")) - (lngCountDivision * dr("PayCount")))
                                cTranItemVat.PriceTotal += (dr("PayPrice") + dr("UnPayPrice"))
                                cTranItemVat.PriceSale += dr("SalePrice")
                                cTranItemVat.UnCollect += dr("UnPayPrice")
                            Else
                                lngCountDivision = (dr("PayPrice") + dr("UnPayPrice")) / dr("PayCount")

                                cTranItemNonVat.PriceOne += lngCountDivision
                                cTranItemNonVat.PriceSum += (lngCountDivision * dr("PayCount"))
                                cTranItemNonVat.PriceVat &= "0"
                                cTranItemNonVat.PriceTotal += (dr("PayPrice") + dr("UnPayPrice"))
                                cTranItemNonVat.PriceSale += dr("SalePrice")
                                cTranItemNonVat.UnCollect += dr("UnPayPrice")
                            End If
                            ' The summary memo keeps the first non-empty EtcMemo; rows after it
                            ' cannot replace it.
                            If cTranItemVat.EtcMemo.Length = 0 Then
                                cTranItemVat.EtcMemo = dr("EtcMemo")
                            End If

                            ' Overwritten on every row, so the receipt shows the PayDate of the
                            ' last row returned.
                            frmTran.BuyerPayDate = CDate(dr("PayDate")).ToString("yyyy년 MM월 dd일")
                        Next

                        ' The 과세 line is always added. The 면세 line is added only when its total is
                        ' positive, which keeps an empty second line off the receipt.
                        frmTran.add(cTranItemVat)

                        If cTranItemNonVat.PriceTotalInt > 0 Then frmTran.add(cTranItemNonVat)
                    Else
                        For Each dr As DataRow In dt.Rows
                            cTranItemVat = New TranItem

                            ' A row counts as a refund when RefundTF is set or PayPrice is
                            ' negative. Otherwise ProductType 0 to 4 picks the label, and any
                            ' other value leaves ProductDiv unset.
                            If (CBool(dr("RefundTF")) Or CInt(dr("PayPrice")) < 0) Then
                                cTranItemVat.ProductDiv = "환불"
                            Else
                                Select Case CInt(dr("ProductType"))
                                    Case 0 : cTranItemVat.ProductDiv = "판매"
                                    Case 1 : cTranItemVat.ProductDiv = "기간"
                                    Case 2 : cTranItemVat.ProductDiv = "쿠폰"
                                    Case 3 : cTranItemVat.ProductDiv = "시간"
                                    Case 4 : cTranItemVat.ProductDiv = "대여"
                                End Select
                            End If

                            cTranItemVat.ProductName = dr("ProductName")
                            cTranItemVat.ProductOption = dr("OptionName")
                            cTranItemVat.ProductStd = dr("StdName")
                            cTranItemVat.Count = dr("PayCount")

                            ' Same split as the summary branch, but assigned per row instead of
                            ' accumulated. For example, PayPrice 5500 and PayCount 1 with
                            ' TaxFreeTF true give unit 5000 and VAT 500.
                            If dr("TaxFreeTF") Then
                                lngCountDivision = ((dr("PayPrice") + dr("UnPayPrice")) / dr("PayCount")) / 1.1

                                cTranItemVat.PriceOne = lngCountDivision
                                cTranItemVat.PriceSum = lngCountDivision * dr("PayCount")
                                cTranItemVat.PriceVat = ((dr("PayPrice") + dr("UnPayPrice")) - (lngCountDivision * dr("PayCount")))
                                cTranItemVat.PriceTotal = (dr("PayPrice") + dr("UnPayPrice"))
                                cTranItemVat.PriceSale = dr("SalePrice")
                                cTranItemVat.UnCollect = dr("UnPayPrice")
                            Else
                                lngCountDivision = (dr("PayPrice") + dr("UnPayPrice")) / dr("PayCount")

                                cTranItemVat.PriceOne = lngCountDivision
                                cTranItemVat.PriceSum = lngCountDivision * dr("PayCount")
                                cTranItemVat.PriceVat = "0"
                                cTranItemVat.PriceTotal = (dr("PayPrice") + dr("UnPayPrice"))
                                cTranItemVat.PriceSale = dr("SalePrice")
                                cTranItemVat.UnCollect = dr("UnPayPrice")
                            End If
                            cTranItemVat.EtcMemo = dr("EtcMemo")

                            ' Each row becomes its own receipt line, in the order the procedure
                            ' returns them.
                            frmTran.add(cTranItemVat)

                            frmTran.BuyerPayDate = CDate(dr("PayDate")).ToString("yyyy년 MM월 dd일")
                        Next
                    End If
                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

            ' Further actions run only when the dialog returns OK. Result 1 faxes the saved image
            ' to the member's fax number under the chosen title. Result 2 sends the same image
            ' file by SMS through the parent form.
            If frmTran.ShowDialog = Windows.Forms.DialogResult.OK Then
                Select Case frmTran.fnGetResult
                    Case 1 '팩스 전송하기
                        sbFaxSend(txtFaxNum.Text, frmTran.fnGetPrintTitle, frmTran.BuyerFaxFileName)
                    Case 2 'SMS로 이미지 전송
                        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, frmTran.BuyerFaxFileName, True)
                End Select
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub mnuFormPrint_Click(sender As Object, e As EventArgs) Handles mnuFormPrint.Click
        sbFormPrint()
    End Sub
    ''' <summary>
    ''' Uses the same two guards as receipt printing, then hands the member's name, mobile, fax and
    ''' selected data key to fnMemberFormPrint, with the last two arguments fixed at 0.
    ''' </summary>
    Private Sub sbFormPrint()
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If


        If intMemberDataKey = 0 Then
            ShowMsg("출력할 판매 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If
        Call fnMemberFormPrint(Me.ParentForm, intMemberKey, txtMemberName.Text, txtMobile1.Text, txtFaxNum.Text, intMemberDataKey, 0, 0)
    End Sub

    Private Sub mnuKsCatCancel_Click(sender As Object, e As EventArgs) Handles mnuKsCatCancel.Click
        ' The transaction tab uses lvPayNew; every other tab uses the main payment list.
        If TabControl1.SelectedTab.Name = tabMemberPayTransaction.Name Then
            Call sbKsCatCancel(lvPayNew)
        Else
            Call sbKsCatCancel(lvMemberInfoPayment)
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: a selection, the KSNET merchant flag, then the row's own codes. Only a
    ''' normally approved, not yet cancelled, non-cancel transaction reaches the cancel request
    ''' form.
    ''' </summary>
    Private Sub sbKsCatCancel(lvKsCat As ListView)
        If lvKsCat.SelectedItems.Count = 0 Then
            ShowMsg("취소할 거래를 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        If VAR_KSNET_VALID_TF = False Then
            ShowMsg("KSNET 가맹점을 위한 기능입니다. KSNET 거래 내역을 취소합니다.", vbExclamation)
            Exit Sub
        End If

        Try
            Dim rcSelKsCat As RcCode = RcCode.fnCtype(lvKsCat.SelectedItems(0).Tag)
            ' Rows with KsCode B1 or D1 are themselves cancel transactions and are rejected; the
            ' comparison ignores letter case.
            If (rcSelKsCat.fnCode("KsCode").ToString.ToUpper = "B1" Or rcSelKsCat.fnCode("KsCode").ToString.ToUpper = "D1") Then
                ShowMsg("취소 거래는 취소를 할 수 없습니다.", vbExclamation)
                Exit Sub
            End If

            ' A positive CancelKsCatKey means a cancel record already points at this row.
            If CInt(rcSelKsCat.fnCode("CancelKsCatKey")) > 0 Then
                ShowMsg("이미 취소된 거래입니다.", vbExclamation)
                Exit Sub
            End If

            ' Any text in ResultError marks a failed approval, which cannot be cancelled.
            If rcSelKsCat.fnCode("ResultError").ToString.Length > 0 Then
                ShowMsg("정상 승인된 거래만 취소 할 수 있습니다.", vbExclamation)
                Exit Sub
            End If

            ' The request gets the member key, this control's intKsCatKey and the selected row's
            ' code set. The list reloads only when that form returns OK.
            Dim frmReq As New frmKsNetCancelReq(intMemberKey, intKsCatKey, rcSelKsCat)
            If frmReq.ShowDialog = Windows.Forms.DialogResult.OK Then
                intDisplayDataKey = 0
                Call update_info_detail()
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuPaymentRefund_Click(sender As Object, e As EventArgs) Handles mnuPaymentRefund.Click
        Call sbPaymentRefund()
    End Sub

    ''' <summary>
    ''' There is no local guard; both keys are passed on as they are. On success the selected data
    ''' key is cleared along with the display key before the reload.
    ''' </summary>
    Private Sub sbPaymentRefund()
        If fnMemberPaymentRefund(intMemberKey, intMemberDataKey) Then
            intMemberDataKey = 0
            intDisplayDataKey = 0
            Call update_info_detail()
        End If
    End Sub

    Private Sub mnuPaymentModify_Click(sender As Object, e As EventArgs) Handles mnuPaymentModify.Click
        Call sbMemberPaymentModify()
    End Sub

    Private Sub lvMemberPayment_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoPayment.DoubleClick
        Call sbMemberPaymentModify()
    End Sub

    ''' <summary>
    ''' Unlike refund and remove, a successful modify keeps intMemberDataKey and resets only the
    ''' display key.
    ''' </summary>
    Private Sub sbMemberPaymentModify()
        If intMemberDataKey = 0 Then
            ShowMsg("수정할 판매 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        If fnMemberPaymentModify(Me.ParentForm, intMemberKey, intMemberDataKey) Then
            intDisplayDataKey = 0
            Call update_info_detail()
        End If
    End Sub

    Private Sub mnuPaymentRemove_Click(sender As Object, e As EventArgs) Handles mnuPaymentRemove.Click
        If intMemberDataKey = 0 Then
            ShowMsg("삭제할 판매 내역을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        ' Two Yes/No prompts must both be answered Yes. The first warns that points earned on the
        ' sale have to be removed separately; a No to either prompt stops before anything is
        ' deleted.
        If ShowMsg("판매시 적립된 포인트는 별도로 삭제를 하여야합니다." & vbCrLf & "계속하시겠습니까?", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.No Then Exit Sub
        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        ' After deletion both keys are reset, because the removed row's key no longer refers to
        ' anything shown.
        If fnMemberPaymentRemove(intMemberKey, intMemberDataKey) Then
            intMemberDataKey = 0
            intDisplayDataKey = 0
            Call update_info_detail()
        End If
    End Sub

    Private Sub btnMemberPaymentExcel_Click(sender As Object, e As EventArgs) Handles btnMemberPaymentExcel.Click
        ' The export is named from the member name plus "_판매", using the code page from settings.
        RcExcel.fnExcelOutput(lvMemberInfoPayment, txtMemberName.Text & "_판매", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberPaymentPrint_Click(sender As Object, e As EventArgs) Handles btnMemberPaymentPrint.Click
        Dim strFooter As String = ""

        strFooter = strFooter.Trim.TrimEnd("/")

        ' The count argument is the item count with "건" appended, for example "12건" for 12 rows.
        Dim rcPrint As New RiverControl.RcPrintV2(lvMemberInfoPayment, "판매", txtMemberName.Text, strFooter, "", lvMemberInfoPayment.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)
        rcPrint.sbPrintDocument()
    End Sub

#Region "메모"

    ''' <summary>
    ''' intMemberDataKey is the same field the payment handlers read, so selecting a memo replaces
    ''' the key that refund, modify and remove act on. A tag without MemoKey, or no selection, sets
    ''' it to 0.
    ''' </summary>
    Private Sub lvMemberInfoMemo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoMemo.SelectedIndexChanged
        If lvMemberInfoMemo.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
        Else
            Try
                If RcCode.fnCtype(lvMemberInfoMemo.SelectedItems(0).Tag).fnCodeExists("MemoKey") Then
                    intMemberDataKey = RcCode.fnCtype(lvMemberInfoMemo.SelectedItems(0).Tag).fnCodeRow("MemoKey")
                Else
                    intMemberDataKey = 0
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the keyword box, the search button and the memo-only checkbox all reload
    ''' the memo view the same way: reset the display key, then call update_info_detail, which
    ''' applies the current filter.
    ''' </summary>
    Private Sub txtMemberMemoKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberMemoKeyword.KeyEnter
        intDisplayDataKey = 0
        Call update_info_detail()
    End Sub

    Private Sub btnMemberMemoKeyword_Click(sender As Object, e As EventArgs) Handles btnMemberMemoKeyword.Click
        intDisplayDataKey = 0
        Call update_info_detail()
    End Sub

    Private Sub chkMemoOnlyTF_CheckedChanged() Handles chkMemoOnlyTF.CheckedChanged
        intDisplayDataKey = 0
        Call update_info_detail()
    End Sub

    Private Sub btnMemberInfoMemoAdd_Click(sender As Object, e As EventArgs) Handles btnMemberInfoMemoAdd.Click
        ' Adding a memo needs only the member key. The view reloads only when the add function
        ' reports success.
        If fnMemberMemoAdd(Me.ParentForm, intMemberKey) Then
            intDisplayDataKey = 0
            Call update_info_detail()
        End If
    End Sub

    Private Sub btnMemberInfoMemoModify_Click(sender As Object, e As EventArgs) Handles btnMemberInfoMemoModify.Click
        Call sbMemberMemoModify()
    End Sub

    Private Sub lvMemberInfoMemo_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoMemo.DoubleClick
        Call sbMemberMemoModify()
    End Sub

    ''' <summary>
    ''' Needs a selected memo row. MemoDiv comes from that row's tag, while the key comes from
    ''' intMemberDataKey, which the selection handler set and which is 0 if the tag had no MemoKey.
    ''' </summary>
    Private Sub sbMemberMemoModify()
        If lvMemberInfoMemo.SelectedItems.Count = 0 Then Exit Sub


        Dim strMemoDiv As String = RcCode.fnCtype(lvMemberInfoMemo.SelectedItems(0).Tag).fnCode("MemoDiv")

        If fnMemberMemoModify(Me.ParentForm, strMemoDiv, intMemberKey, intMemberDataKey) Then
            intDisplayDataKey = 0
            Call update_info_detail()
        End If
    End Sub

#End Region

End Class
