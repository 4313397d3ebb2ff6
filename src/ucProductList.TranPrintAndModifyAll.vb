' Event handlers for a product list user control that print transaction statements and stock
' reports, bulk-edit and bulk-delete products, and keep the selected product, agent and stock keys
' in step with the list selections. The statement print reads three stored-procedure results
' (print preset, buyer agent, seller company) into a receipt form and then adds one item per
' selected stock row. The buyer lookup relies on intAgentKey, which lvStock_SelectedIndexChanged
' sets from the first selected stock row, so the selection handlers must have run before printing.
' Bulk update and delete call one stored procedure per checked row and then reload the list
' through update_list.
Imports System.Windows.Forms.ListView
Imports RiverControl.RcUserLib

Partial Public Class ucProductList
    Inherits [uc00UserControl]

#Region "Event - 거래 명세서"
    ''' <summary>
    ''' Builds and shows a transaction statement for the selected stock rows. Each lookup stage has
    ''' its own Try, so a failed preset, buyer or seller query is reported and the dialog still
    ''' opens with whatever fields were filled.
    ''' </summary>
    Private Sub btnTranPrint_Click(sender As Object, e As EventArgs) Handles btnTranPrint.Click
        If lvStock.SelectedItems.Count = 0 Then
            ShowMsg("명세서를 출력할 거래를 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If
        Try
            Dim tranPrint As New RiverControl.frmTranReceiptPublish(My.Resources.vitamin_icon)

            ' Loads the user's statement print preset. If the procedure returns several rows, each
            ' row overwrites the previous settings, so the last row wins.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRINT_TRANRECEIPT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                Try
                    For Each dr As DataRow In dt.Rows
                        tranPrint.fnSetDocumentType(dr("TranReceiptPreset"))
                        tranPrint.fnSetPrintTitle(dr("TranReceiptTitle").ToString)
                        tranPrint.fnSetSplitPrintTF(dr("SplitPrintTF"))
                        tranPrint.fnSetPrintItemAddrTF(dr("PrintItemAddrTF"))
                        tranPrint.fnSetPrintItemPayDateTF(dr("PrintItemPayDateTF"))
                        tranPrint.fnSetPrintItemValidDateTF(dr("PrintItemValidDateTF"))
                        tranPrint.fnSetPrintItemSellerBankTF(dr("PrintItemSellerBankTF"))
                        tranPrint.fnSetContainVatTF(dr("ContainVatTF"))
                        tranPrint.strBuyerValidDate = dr("DefaultBuyerValidDate").ToString
                        tranPrint.strBuyerPayMessage = dr("DefaultBuyerPayMessage").ToString
                        tranPrint.strEtcMemo = dr("DefaultEtcMemo").ToString
                        ' Only the presence of a watermark value is tested; the column's content
                        ' is not used. The file path is built from the user key instead, with the
                        ' key Mod 10 as the folder: key 1234 gives folder 4 and file wmt_1234.jpg.
                        If dr("WatermarkImage").ToString.Length > 0 Then
                            tranPrint.strTranWatermarkImage = fnFilesUrl("http://files.example/Service/RenriLia/") & "image/" & VARS_LOGIN_USER_KEY Mod 10 & "/wmt_" & VARS_LOGIN_USER_KEY & ".jpg"
                        End If
                    Next
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Text, ex)
                End Try
            Else
                ' With no preset row only split printing is set explicitly (off); every other
                ' setting keeps the form's own default.
                tranPrint.fnSetSplitPrintTF(False)
            End If

            ' Buyer name, mobile and fax are kept in locals as well as on the form so they can be
            ' passed to the fax window after the dialog closes.
            Dim strName As String = ""
            Dim strMobile As String = ""
            Dim strFax As String = ""
            Try
                ' intAgentKey comes from the first selected stock row, so when rows of different
                ' agents are selected, only the first row's agent appears as buyer. A key of 0 (no
                ' selection) simply returns no rows and leaves the buyer fields empty.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AgentKey", intAgentKey))
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        tranPrint.BuyerNum = dr("BusinessNum").ToString
                        tranPrint.BuyerCompany = dr("CompanyTitle").ToString
                        strName = dr("AgentUserName").ToString
                        tranPrint.BuyerName = strName
                        strMobile = dr("AgentMobile").ToString
                        tranPrint.BuyerTel = strMobile
                        tranPrint.BuyerAddr = dr("CompanyAddress").ToString
                        strFax = dr("AgentFax").ToString
                        tranPrint.BuyerFax = strFax
                        ' The fax image name carries a minute-level timestamp, so two statements
                        ' for the same agent within one minute get the same file name.
                        tranPrint.BuyerFaxFileName = VARS.VARS_PATH & "\temp\agent_" & intAgentKey & "_" & Now.ToString("yyyyMMddHHmm") & ".jpg"
                        ' The payment date defaults to today, written in Korean year/month/day
                        ' form.
                        tranPrint.BuyerPayDate = Now.ToString("yyyy년 MM월 dd일")
                    Next
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try

            Try
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        tranPrint.SellerNum = dr("BusinessNum").ToString
                        tranPrint.SellerCompany = dr("CompanyTitle").ToString
                        tranPrint.SellerOwner = dr("OwnerName").ToString
                        ' As with the watermark, the seal image is fetched from a path built from
                        ' the user key (key Mod 10 folder, dojang_<key>.jpg), not from the column
                        ' value.
                        If dr("DojangImage").ToString.Length > 0 Then
                            tranPrint.SellerDojang = RiverControl.RcUserLib.fnGetUrlImage(fnFilesUrl("http://files.example/Service/RenriLia/") & "image/" & VARS_LOGIN_USER_KEY Mod 10 & "/dojang_" & VARS_LOGIN_USER_KEY & ".jpg")
                        End If
                        tranPrint.SellerAddress = dr("CompanyAddress").ToString
                        tranPrint.SellerType = dr("BusinessType").ToString
                        tranPrint.SellerItem = dr("BusinessItem").ToString
                        tranPrint.SellerEmail = dr("eSeroEmail").ToString
                        tranPrint.SellerTel = RiverControl.RcUserLib.fnFormatPhoneNumber(VARS_LOGIN_USER_MOBILE)
                        ' The bank name, account and owner are joined by spaces and trimmed, so
                        ' missing parts leave no stray spaces at the ends and all-empty fields
                        ' give an empty string.
                        tranPrint.SellerBank = (dr("BankName").ToString & " " & dr("BankAccount").ToString & " " & dr("BankOwner").ToString).Trim
                    Next
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try

            ' One statement line per selected stock row, in selection order. A failure on one row
            ' stops the loop, but lines already added stay on the statement.
            Try
                Dim tranItem As RiverControl.TranItem
                For Each lvi As ListViewItem In lvStock.SelectedItems
                    Dim row As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvi.Tag)
                    tranItem = New RiverControl.TranItem
                    tranItem.ProductDiv = ""
                    tranItem.ProductName = row.fnCode("ProductName")
                    tranItem.ProductStd = row.fnCode("StdName")
                    tranItem.Count = row.fnCode("StockCount")
                    ' Unit price excludes VAT and is spread over the stock count. For example
                    ' PriceSum 11000, PriceVat 1000 and StockCount 2 give PriceOne 5000 and
                    ' PriceSum 10000.
                    tranItem.PriceOne = (row.fnCode("PriceSum") - row.fnCode("PriceVat")) / row.fnCode("StockCount")
                    tranItem.PriceSum = (row.fnCode("PriceSum") - row.fnCode("PriceVat"))
                    tranItem.PriceVat = row.fnCode("PriceVat")
                    row = Nothing
                    tranPrint.add(tranItem)
                Next
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try
            ' The form's result code chooses the follow-up: 0 does nothing, 1 opens the fax window
            ' with the buyer's contacts, the statement title and the generated fax file name, and
            ' 2 only tells the user that text-message sending is not offered from stock status.
            If tranPrint.ShowDialog = DialogResult.OK Then
                Select Case tranPrint.fnGetResult
                    Case 0
                    Case 1
                        Dim frmfax As New frmFaxSend(0, strName, strMobile, strFax, tranPrint.fnGetPrintTitle, tranPrint.BuyerFaxFileName)
                        frmfax.ShowDialog()
                    Case 2
                        ShowMsg("입출고 현황에서는 문자로 전송을 지원하지 않습니다.", vbExclamation)
                    Case Else
                End Select
            End If
        Catch ex2 As Exception
            FUNC_COMMON.fnErrorReport(Text, ex2)
        End Try
    End Sub
#End Region

#Region "Event - 입출고 현황 출력(Vista Print Ver)"
    ''' <summary>
    ''' Prints the stock list with the selected division as footer. Trim runs before TrimEnd, so a
    ''' division text such as A becomes "A / ", then "A /", then "A " (one trailing space). No
    ''' selection gives an empty footer. The item count is printed with the count suffix.
    ''' </summary>
    Private Sub btnStockPrint_Click(sender As Object, e As EventArgs) Handles btnStockPrint.Click
        Dim strFooter As String = ""
        If cboStockDiv.fnGetSelectedText.Length > 0 Then strFooter &= cboStockDiv.fnGetSelectedText & " / "
        strFooter = strFooter.Trim.TrimEnd("/"c)
        Dim print As New RiverControl.RcPrintV2(lvStock, "입출고현황", dtpStockDate.fnGetPrintDate, strFooter, "", lvStock.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)
        print.sbPrintDocument()
    End Sub

    ''' <summary>
    ''' The keyword button, the refresh button and Enter in the keyword box all reload the bulk-edit
    ''' list the same way.
    ''' </summary>
    Private Sub btnModifyAllKeyword_Click(sender As Object, e As EventArgs) Handles btnModifyAllKeyword.Click
        update_list()
    End Sub

    Private Sub btnModifyAllRefresh_Click(sender As Object, e As EventArgs) Handles btnModifyAllRefresh.Click
        update_list()
    End Sub

    Private Sub txtModifyAllKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtModifyAllKeyword.KeyEnter
        update_list()
    End Sub

    ''' <summary>
    ''' Detail view and double-click share one routine.
    ''' </summary>
    Private Sub btnModifyAllProductDetail_Click(sender As Object, e As EventArgs) Handles btnModifyAllProductDetail.Click
        sbProductStockProductDetail()
    End Sub

    Private Sub lvModifyAll_DoubleClick(sender As Object, e As EventArgs) Handles lvModifyAll.DoubleClick
        sbProductStockProductDetail()
    End Sub

    Private Sub btnModifyAllProductModify_Click(sender As Object, e As EventArgs) Handles btnModifyAllProductModify.Click
        sbProductStockModify()
    End Sub

    ''' <summary>
    ''' Applies one bulk-edit dialog to every checked product. At least two rows must be checked, so
    ''' a single product goes through the normal modify path.
    ''' </summary>
    Private Sub btnModifyAllModify_Click(sender As Object, e As EventArgs) Handles btnModifyAllModify.Click
        If lvModifyAll.CheckedItems.Count < 2 Then
            ShowMsg("일괄 수정 대상 회원을 최소 2명이상 체크하여 주세요." &
                     "(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", vbExclamation)
            Exit Sub
        End If
        Try
            Dim modifyAll As New frmProductModifyAll
            If modifyAll.ShowDialog = DialogResult.OK Then
                Try
                    For Each lvi As ListViewItem In lvModifyAll.CheckedItems
                        ' Every field is sent together with a TF flag taken from its checkbox; the
                        ' flags mark which fields are meant to change. The tax-free and
                        ' auto-stock-out values are sent as checkbox states as well.
                        DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_UPDATE_ALL",
                                                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                    New SqlClient.SqlParameter("@ProductKey", CInt(RiverControl.RcCode.fnCtype(lvi.Tag).fnCodeRow("ProductKey"))),
                                                    New SqlClient.SqlParameter("@ProductGroupTF", modifyAll.chkProductGroupTF.Checked),
                                                    New SqlClient.SqlParameter("@ProductGroup", modifyAll.cboProductGroup.fnGetSelectedKey),
                                                    New SqlClient.SqlParameter("@ProductCodeTF", modifyAll.chkProductCodeTF.Checked),
                                                    New SqlClient.SqlParameter("@ProductCode", modifyAll.txtProductCode.Text),
                                                    New SqlClient.SqlParameter("@ProductPriceInTF", modifyAll.chkProductPriceIn.Checked),
                                                    New SqlClient.SqlParameter("@ProductPriceIn", modifyAll.txtProductPriceIn.GetMoneyValue),
                                                    New SqlClient.SqlParameter("@ProductPriceTF", modifyAll.chkProductPrice.Checked),
                                                    New SqlClient.SqlParameter("@ProductPrice", modifyAll.txtProductPrice.GetMoneyValue),
                                                    New SqlClient.SqlParameter("@AgentTF", modifyAll.chkAgent.Checked),
                                                    New SqlClient.SqlParameter("@Agent", modifyAll.cboAgent.fnGetSelectedKey),
                                                    New SqlClient.SqlParameter("@ProductStdTF", modifyAll.chkProductStd.Checked),
                                                    New SqlClient.SqlParameter("@ProductStd", modifyAll.cboProductStd.fnGetSelectedKey),
                                                    New SqlClient.SqlParameter("@ProductUnitTF", modifyAll.chkProductUnit.Checked),
                                                    New SqlClient.SqlParameter("@ProductUnit", modifyAll.cboProductUnit.fnGetSelectedKey),
                                                    New SqlClient.SqlParameter("@ProductBrandTF", modifyAll.chkProductBrand.Checked),
                                                    New SqlClient.SqlParameter("@ProductBrand", modifyAll.cboProductBrand.fnGetSelectedKey),
                                                    New SqlClient.SqlParameter("@StableCountTF", modifyAll.chkStableCount.Checked),
                                                    New SqlClient.SqlParameter("@StableCount", modifyAll.txtStableCount.GetMoneyValue),
                                                    New SqlClient.SqlParameter("@TaxFreeTF", modifyAll.chkTaxFreeTF.Checked),
                                                    New SqlClient.SqlParameter("@TaxFree", modifyAll.rsTaxFreeTF.Checked),
                                                    New SqlClient.SqlParameter("@AutoStockOutTF", modifyAll.chkAutoStockOutTF.Checked),
                                                    New SqlClient.SqlParameter("@AutoStockOut", modifyAll.chkAutoStockOut.Checked))
                        ' A row is unchecked only after its call returns. If a later call throws,
                        ' the rows not yet processed stay checked, and the log entry and reload
                        ' below still run because the inner Catch does not leave the method.
                        lvi.Checked = False
                    Next
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "상품 정보 일괄 수정", 0, 0, 0, 0, False)
                update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Bulk delete needs at least two checked rows, a password confirmation and a final yes/no;
    ''' cancelling at any step leaves everything unchanged.
    ''' </summary>
    Private Sub btnModifyAllRemove_Click(sender As Object, e As EventArgs) Handles btnModifyAllRemove.Click
        If lvModifyAll.CheckedItems.Count < 2 Then
            ShowMsg("일괄 삭제 대상 회원을 최소 2명이상 체크하여 주세요." &
                     "(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", vbExclamation)
            Exit Sub
        End If
        Dim fr As New frmUserPwdConfirm
        If fr.ShowDialog = DialogResult.Cancel Then Exit Sub
        If ShowMsg("선택한 상품을 모두 삭제하시겠습니까? 삭제된 데이터는 복구할 수 없습니다." & vbCrLf & "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = DialogResult.No Then Exit Sub

        Try
            Dim intCount As Integer = 0
            For Each lvi As ListViewItem In lvModifyAll.CheckedItems
                ' A row counts as deleted only when the procedure returns a value above zero. Rows
                ' returning zero stay checked and are left out of the reported count.
                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_DELETE",
                                                   New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New SqlClient.SqlParameter("@ProductKey", CInt(RiverControl.RcCode.fnCtype(lvi.Tag).fnCodeRow("ProductKey"))))) > 0 Then
                    lvi.Checked = False
                    intCount += 1
                End If
            Next
            ' An exception during the loop jumps straight to the outer Catch, so the count
            ' message, the work log and the reload are all skipped for that run.
            ShowMsg(intCount & "건의 상품이 삭제되었습니다.", vbInformation)
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "상품 정보 일괄 삭제(" & intCount & "건)", 0, 0, 0, 0, False)
            ' Clears the product key, since it may still point to a product that was just deleted.
            Me.intProductKey = Nothing
            update_list()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Splitters turn orange-red while the mouse is over them and go back to gray (180,180,180)
    ''' when it leaves.
    ''' </summary>
    Private Sub Splitter1_MouseEnter(sender As Object, e As EventArgs) Handles Splitter1.MouseEnter
        Splitter1.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter1_MouseLeave(sender As Object, e As EventArgs) Handles Splitter1.MouseLeave
        Splitter1.BackColor = Color.FromArgb(180, 180, 180)
    End Sub

    Private Sub Splitter2_MouseEnter(sender As Object, e As EventArgs) Handles Splitter2.MouseEnter
        Splitter2.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter2_MouseLeave(sender As Object, e As EventArgs) Handles Splitter2.MouseLeave
        Splitter2.BackColor = Color.FromArgb(180, 180, 180)
    End Sub

    ''' <summary>
    ''' lvProductStock, lvStock and lvModifyAll all write the same intProductKey, so whichever list
    ''' changed its selection last decides its value. Clearing the selection resets it to 0.
    ''' </summary>
    Private Sub lvProductStock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProductStock.SelectedIndexChanged
        If lvProductStock.SelectedItems.Count = 0 Then
            intProductKey = 0
            Exit Sub
        End If
        Try
            intProductKey = RiverControl.RcCode.fnCtype(lvProductStock.SelectedItems(0).Tag).fnCodeRow("ProductKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets intAgentKey from the first selected agent row, or 0 when the selection is cleared.
    ''' </summary>
    Private Sub lvAgent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAgent.SelectedIndexChanged
        If lvAgent.SelectedItems.Count = 0 Then
            intAgentKey = 0
            Exit Sub
        End If
        Try
            intAgentKey = RiverControl.RcCode.fnCtype(lvAgent.SelectedItems(0).Tag).fnCodeRow("AgentKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' A stock row carries stock, agent and product keys, so all three are taken from the first
    ''' selected row, and all three are reset to 0 together when nothing is selected. The statement
    ''' print depends on the agent key set here.
    ''' </summary>
    Private Sub lvStock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStock.SelectedIndexChanged
        If lvStock.SelectedItems.Count = 0 Then
            intStockKey = 0
            intAgentKey = 0
            intProductKey = 0
            Exit Sub
        End If
        Try
            ' If reading a key throws, the keys read before it keep their new values and the ones
            ' after keep their old values.
            intStockKey = RiverControl.RcCode.fnCtype(lvStock.SelectedItems(0).Tag).fnCodeRow("StockKey")
            intAgentKey = RiverControl.RcCode.fnCtype(lvStock.SelectedItems(0).Tag).fnCodeRow("AgentKey")
            intProductKey = RiverControl.RcCode.fnCtype(lvStock.SelectedItems(0).Tag).fnCodeRow("ProductKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same rule as the product stock list: the first selected row's product key, or 0 when nothing
    ''' is selected.
    ''' </summary>
    Private Sub lvModifyAll_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvModifyAll.SelectedIndexChanged
        If lvModifyAll.SelectedItems.Count = 0 Then
            intProductKey = 0
            Exit Sub
        End If
        Try
            intProductKey = RiverControl.RcCode.fnCtype(lvModifyAll.SelectedItems(0).Tag).fnCodeRow("ProductKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

End Class
