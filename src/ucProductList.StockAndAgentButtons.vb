' Handles the button, list and date events of the product-stock, customer (agent) and
' stock-movement tabs of a product list control, opening dialog forms or calling FUNC_STOCK
' helpers and stored procedures. Actions work on the current selection, held in the class fields
' intProductKey, intAgentKey and intStockKey, where 0 means nothing is selected. Each action that
' changes data ends by calling update_list, and only does so when its dialog returns OK or its
' helper returns True. Errors are passed to FUNC_COMMON.fnErrorReport with the control's text.
' Excel export and printing read straight from the list views, so they output whatever update_list
' last loaded.
Partial Public Class ucProductList
    Inherits RenriLia.uc00UserControl

#Region "1. 변수 및 초기화"

#End Region

#Region "2. 버튼 이벤트"

#Region "품목관리"
    Private Sub btnProductStockProductModify_Click(sender As Object, e As EventArgs) Handles btnProductStockProductModify.Click
        Call sbProductStockModify()
    End Sub
    ''' <summary>
    ''' Opens the product edit dialog for the selected product, and reloads the lists only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub sbProductStockModify()

        ' A key of 0 means no product is selected, so the user is warned and no dialog is created.
        If intProductKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 품목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        Try
            ' The key goes to the constructor, so the form is bound to this product before
            ' ShowDialog.
            Dim fc As New frmProductModify(intProductKey)
            Dim dr As DialogResult = fc.ShowDialog()

            ' Cancel or close leaves the lists as they are, which avoids a needless reload.
            If dr = Windows.Forms.DialogResult.OK Then Me.update_list()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProductStockStockIn_Click(sender As Object, e As EventArgs) Handles btnProductStockStockIn.Click
        Call sbProductStockAdd(True)
    End Sub
    Private Sub btnProductStockStockOut_Click(sender As Object, e As EventArgs) Handles btnProductStockStockOut.Click
        Call sbProductStockAdd(False)
    End Sub
    ''' <summary>
    ''' Shared by the stock-in (True) and stock-out (False) buttons. The flag is passed to
    ''' FUNC_STOCK.fnProductStockAdd with the current product key as it stands, with no local zero
    ''' check. The lists are reloaded only when the helper returns True.
    ''' </summary>
    Private Sub sbProductStockAdd(ByVal blnStockDiv As Boolean)
        If FUNC_STOCK.fnProductStockAdd(intProductKey, blnStockDiv) = True Then
            Me.update_list()
        End If
    End Sub
    ''' <summary>
    ''' Records a counted (real) stock figure through FUNC_STOCK, and reloads only on a True result.
    ''' </summary>
    Private Sub btnProductStockStockCheck_Click(sender As Object, e As EventArgs) Handles btnProductStockStockCheck.Click
        If FUNC_STOCK.fnProductRealStockAdd(intProductKey) = True Then
            Me.update_list()
        End If
    End Sub

    Private Sub btnProductStockStdList_Click(sender As Object, e As EventArgs) Handles btnProductStockStdList.Click
        Try
            Dim f As New frmProductStdList
            f.ShowDialog()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnProductStockUnitList_Click(sender As Object, e As EventArgs) Handles btnProductStockUnitList.Click
        Try
            Dim f As New frmProductUnitList
            f.ShowDialog()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnProductStockBrandList_Click(sender As Object, e As EventArgs) Handles btnProductStockBrandList.Click
        Try
            Dim f As New frmProductBrandList
            f.ShowDialog()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the product-stock list view using the configured code page, then writes a run entry
    ''' to the work log with four zero arguments.
    ''' </summary>
    Private Sub btnProductStockExcel_Click(sender As Object, e As EventArgs) Handles btnProductStockExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(Me.lvProductStock, "재고관리", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "재고관리", 0, 0, 0, 0)
    End Sub
    ''' <summary>
    ''' Builds a filter summary from the four filter combos for the printout header, then prints the
    ''' product-stock list view with the row count and the company title.
    ''' </summary>
    Private Sub btnProductStockPrint_Click(sender As Object, e As EventArgs) Handles btnProductStockPrint.Click
        Dim strTerm As String = ""

        ' Only combos that have a selected text add to the summary. Each one adds its text
        ' followed by " / ".
        If Me.cboProductStockProductGroup.fnGetSelectedText.Length > 0 Then strTerm &= Me.cboProductStockProductGroup.fnGetSelectedText & " / "
        If Me.cboProductStockAgent.fnGetSelectedText.Length > 0 Then strTerm &= Me.cboProductStockAgent.fnGetSelectedText & " / "
        If Me.cboProductStockStd.fnGetSelectedText.Length > 0 Then strTerm &= Me.cboProductStockStd.fnGetSelectedText & " / "
        If Me.cboProductStockBrand.fnGetSelectedText.Length > 0 Then strTerm &= Me.cboProductStockBrand.fnGetSelectedText & " / "

        ' Trim drops the outer spaces, then TrimEnd removes the final slash. With group "A" and
        ' agent "B", "A / B / " becomes "A / B /" and then "A / B ", keeping one trailing space.
        ' With no filters the result stays an empty string.
        strTerm = strTerm.Trim.TrimEnd("/")

        ' The row count is sent as text with the "건" suffix, for example 12 items gives "12건".
        Dim pp As New RiverControl.RcPrintV2(Me.lvProductStock, "재고관리", , strTerm, , Me.lvProductStock.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        pp.sbPrintDocument()
    End Sub

#End Region

#Region "거래처관리"
    ''' <summary>
    ''' Pressing Enter in the keyword box, the search button and the refresh button all just call
    ''' update_list.
    ''' </summary>
    Private Sub txtAgentKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtAgentKeyword.KeyEnter
        Call Me.update_list()
    End Sub
    Private Sub btnAgentKeyword_Click(sender As Object, e As EventArgs) Handles btnAgentKeyword.Click
        Call Me.update_list()
    End Sub
    Private Sub btnAgentRefresh_Click(sender As Object, e As EventArgs) Handles btnAgentRefresh.Click
        Call Me.update_list()
    End Sub
    Private Sub btnAgentDetail_Click(sender As Object, e As EventArgs) Handles btnAgentDetail.Click
        Call sbAgentDetail()
    End Sub

    Private Sub lvAgent_DoubleClick(sender As Object, e As EventArgs) Handles lvAgent.DoubleClick
        Call sbAgentDetail()
    End Sub

    ''' <summary>
    ''' Opens the customer info form without a modal loop. It is shared by the customer tab button,
    ''' a double-click on the customer list and the detail button on the movement tab.
    ''' </summary>
    Private Sub sbAgentDetail()

        If intAgentKey = 0 Then FUNC_MSGBOX.ShowMsg("거래처를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        Try
            Dim fc As New frmAgentInfo

            ' Show returns at once, and the key is set on the form after it is shown. No reload
            ' follows, because the form is not modal and this method does not wait for a result.
            fc.Show()
            fc.fnSetAgentKey(intAgentKey)
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' The add form is created without a key, unlike the edit path in sbAgentModify, which passes
    ''' the selected key. A reload happens only on OK.
    ''' </summary>
    Private Sub btnAgentAdd_Click(sender As Object, e As EventArgs) Handles btnAgentAdd.Click
        Try
            Dim f As New frmAgentAdd

            If f.ShowDialog = DialogResult.OK Then
                Me.update_list()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnAgentModify_Click(sender As Object, e As EventArgs) Handles btnAgentModify.Click
        Call sbAgentModify()
    End Sub
    ''' <summary>
    ''' Reuses frmAgentAdd in edit mode by passing the selected customer key to its constructor.
    ''' </summary>
    Private Sub sbAgentModify()

        If intAgentKey = 0 Then FUNC_MSGBOX.ShowMsg("수정할 거래처를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        Try
            Dim fc As New frmAgentAdd(intAgentKey)
            Dim dr As DialogResult = fc.ShowDialog()

            If dr = Windows.Forms.DialogResult.OK Then Me.update_list()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected customer after a final Yes/No prompt that warns the data cannot be
    ''' recovered.
    ''' </summary>
    Private Sub btnAgentRemove_Click(sender As Object, e As EventArgs) Handles btnAgentRemove.Click
        If intAgentKey = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 거래처를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        ' Answering No returns before any database call.
        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까? 삭제된 데이터는 복구할 수 없습니다." & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub

        Try
            ' Runs the delete stored procedure with the login user key and the customer key. The
            ' scalar result is ignored.
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AGENT_DELETE",
                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                     New SqlClient.SqlParameter("@AgentKey", intAgentKey)
                                     )

            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "거래처 삭제")

            ' Clears the selection before the reload, so later actions need a new selection and
            ' never reuse the deleted key.
            intAgentKey = 0
            Me.update_list()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the customer stock entry dialog bound to the selected customer, and reloads on OK.
    ''' </summary>
    Private Sub btnAgentStockAdd_Click(sender As Object, e As EventArgs) Handles btnAgentStockAdd.Click
        If intAgentKey = 0 Then FUNC_MSGBOX.ShowMsg("거래처를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try
            Dim f As New frmAgentStockAdd(intAgentKey)

            If f.ShowDialog = DialogResult.OK Then
                Me.update_list()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends SMS through FUNC_MEMBER, passing the parent form, 0 and the customer list view.
    ''' </summary>
    Private Sub btnAgentMessage_Click(sender As Object, e As EventArgs)
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, 0, Me.lvAgent, False)
    End Sub
    Private Sub btnAgentExcel_Click(sender As Object, e As EventArgs) Handles btnAgentExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(Me.lvAgent, "거래처", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "거래처")
    End Sub
    ''' <summary>
    ''' Same header building as the product print, but with the customer type combo as its only
    ''' filter. For example, "X / " becomes "X ".
    ''' </summary>
    Private Sub btnAgentPrint_Click(sender As Object, e As EventArgs) Handles btnAgentPrint.Click
        Dim strTerm As String = ""

        If Me.cboAgentType.fnGetSelectedText.Length > 0 Then strTerm &= Me.cboAgentType.fnGetSelectedText & " / "

        strTerm = strTerm.Trim.TrimEnd("/")


        Dim pp As New RiverControl.RcPrintV2(Me.lvAgent, "거래처", , strTerm, , Me.lvAgent.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        pp.sbPrintDocument()
    End Sub

#End Region

#Region "입출고내역"

    ''' <summary>
    ''' Any change to the date range reloads the movement list, just like the keyword and refresh
    ''' triggers below.
    ''' </summary>
    Private Sub dtpStockDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStockDate.DateValueChanged
        Call Me.update_list()
    End Sub

    Private Sub txtStockKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtStockKeyword.KeyEnter
        Call Me.update_list()
    End Sub
    Private Sub btnStockKeyword_Click(sender As Object, e As EventArgs) Handles btnStockKeyword.Click
        Call Me.update_list()
    End Sub
    Private Sub btnStockRefresh_Click(sender As Object, e As EventArgs) Handles btnStockRefresh.Click
        Call Me.update_list()
    End Sub

    ''' <summary>
    ''' The movement tab reuses the customer detail path, so it depends on intAgentKey having been
    ''' set by a selection.
    ''' </summary>
    Private Sub btnStockAgentDetail_Click(sender As Object, e As EventArgs) Handles btnStockAgentDetail.Click
        Call sbAgentDetail()
    End Sub

    Private Sub btnStockProductDetail_Click(sender As Object, e As EventArgs) Handles btnStockProductDetail.Click
        Call sbProductStockProductDetail()
    End Sub

    Private Sub btnStockModify_Click(sender As Object, e As EventArgs) Handles btnStockModify.Click
        Call sbStockModify()
    End Sub
    Private Sub lvStock_DoubleClick(sender As Object, e As EventArgs) Handles lvStock.DoubleClick
        Call sbStockModify()
    End Sub

    ''' <summary>
    ''' Edit is delegated to FUNC_STOCK with the current movement key. The list reloads only when it
    ''' returns True.
    ''' </summary>
    Private Sub sbStockModify()
        If FUNC_STOCK.fnAccountStockModify(intStockKey) = True Then
            Me.update_list()
        End If
    End Sub

    ''' <summary>
    ''' Works in one of two modes, chosen by whether lvStock shows checkboxes. Checkbox mode is
    ''' switched on by btnStockRemoveAll.
    ''' </summary>
    Private Sub btnStockRemove_Click(sender As Object, e As EventArgs) Handles btnStockRemove.Click
        If Me.lvStock.CheckBoxes = False Then

            ' Single mode removes the selected movement, passing True here where the batch path
            ' passes False. On success the key is cleared and the list reloaded. On False nothing
            ' else happens.
            If FUNC_STOCK.fnAccountStockRemove(intStockKey, True) = True Then
                intStockKey = 0
                Me.update_list()
                Exit Sub
            End If

        Else
            ' Batch mode needs at least one checked row, then a Yes answer, then a password
            ' confirmation dialog.
            If Me.lvStock.CheckedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("삭제할 내역을 먼저 체크하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
            If FUNC_MSGBOX.ShowMsg("체크한 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub

            ' Cancel in the password dialog aborts with nothing removed. Any other result goes on
            ' to the removals.
            Dim frm As New frmUserPwdConfirm

            If frm.ShowDialog = DialogResult.Cancel Then Exit Sub

            Dim intRemoveCount As Integer = 0

            ' Each checked row's StockKey is read from its Tag through RcCode. Only removals that
            ' return True are counted, so with 5 checked rows and 1 failure the count is 4.
            For Each lvItem As ListViewItem In Me.lvStock.CheckedItems
                If FUNC_STOCK.fnAccountStockRemove(RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode("StockKey"), False) = True Then
                    intRemoveCount += 1
                End If
            Next

            ' The log entry and the message both report the success count, not the number of
            ' checked rows.
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "입출고 내역 일괄 삭제(" & intRemoveCount & "건)")
            Call FUNC_MSGBOX.ShowMsg(intRemoveCount & "건의 입출고 내역이 삭제되었습니다.", MsgBoxStyle.Information)
            intStockKey = 0
            Call Me.update_list()
        End If
    End Sub
    ''' <summary>
    ''' Only turns on checkbox mode and tells the user to check rows and press Delete. The removal
    ''' itself happens in btnStockRemove_Click.
    ''' </summary>
    Private Sub btnStockRemoveAll_Click(sender As Object, e As EventArgs) Handles btnStockRemoveAll.Click
        Me.lvStock.CheckBoxes = True
        Call FUNC_MSGBOX.ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Builds a sheet for bulk tax invoice upload in lvTax from the company's own details and the
    ''' filtered outgoing movements, then exports it as a non-CSV Excel file.
    ''' </summary>
    Private Sub btnStockTaxExcel_Click(sender As Object, e As EventArgs) Handles btnStockTaxExcel.Click
        If FUNC_MSGBOX.ShowMsg("홈택스의 세금계산서 일괄 전송용(100건 미만) 엑셀 파일을 생성합니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strCompanyTitle As String = ""
            Dim strOwnerName As String = ""
            Dim strBusinessNum As String = ""
            Dim strCompanyAddress As String = ""
            Dim strBusinessType As String = ""
            Dim strBusinessItem As String = ""
            Dim strESeroEmail As String = ""
            ' Reuses the class-level dt. If several company rows come back, the last row's values
            ' win. If none come back, the supplier fields stay empty strings.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT",
                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                     )
            If dt.Rows.Count > 0 Then
                For Each drCompany As DataRow In dt.Rows
                    strCompanyTitle = drCompany("CompanyTitle")
                    strOwnerName = drCompany("OwnerName")
                    strBusinessNum = drCompany("BusinessNum")
                    strCompanyAddress = drCompany("CompanyAddress")
                    strBusinessType = drCompany("BusinessType")
                    strBusinessItem = drCompany("BusinessItem")
                    strESeroEmail = drCompany("eSeroEmail")
                Next
            End If

            ' Rows use the same date range and keyword as the movement list, with StockDiv 0 (출고) and
            ' CashTF and TaxTF both 0.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_SELECT_LIST",
                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                     New SqlClient.SqlParameter("@StockDiv", 0),
                                                     New SqlClient.SqlParameter("@CashTF", 0),
                                                     New SqlClient.SqlParameter("@TaxTF", 0),
                                                     New SqlClient.SqlParameter("@StartDate", Me.dtpStockDate.fnGetStartDate),
                                                     New SqlClient.SqlParameter("@EndDate", Me.dtpStockDate.fnGetEndDate),
                                                     New SqlClient.SqlParameter("@SearchKeyword", Me.txtStockKeyword.Text)
                                                     )

            ' BeginUpdate stops the list from repainting while rows are added. The matching
            ' EndUpdate is in Finally, so it runs even on error.
            Me.lvTax.BeginUpdate()
            Me.lvTax.Items.Clear()


            Dim intCountTemp As Integer = 0
            Dim intSubTamp As Integer = 0

            ' Five blank rows come before the data rows. Each gets Columns.Count - 1 empty
            ' subitems, so it spans every column.
            For intCountTemp = 1 To 5
                With Me.lvTax.Items.Add("", 0)
                    For intSubTamp = 1 To Me.lvTax.Columns.Count - 1
                        .SubItems.Add("")
                    Next
                End With
            Next


            ' Each movement row starts with "01" as its text. Its subitems follow the spreadsheet
            ' letters in the trailing notes, from C to BH: supplier fields, buyer fields from the
            ' movement row, amounts, the item line, then empty cells.
            If dt.Rows.Count > 0 Then
                For Each drStock As DataRow In dt.Rows


                    With Me.lvTax.Items.Add("", 0)
                        ' Hyphens are removed from both business numbers. The write date (C) is
                        ' today's date as yyyyMMdd.
                        .Text = "01"

                        .SubItems.Add(Now.ToString("yyyyMMdd"))         'C
                        .SubItems.Add(strBusinessNum.Replace("-", ""))  'D
                        .SubItems.Add("")  'E
                        .SubItems.Add(strCompanyTitle)  'F
                        .SubItems.Add(strOwnerName)  'G
                        .SubItems.Add(strCompanyAddress)  'H
                        .SubItems.Add(strBusinessType)  'I
                        .SubItems.Add(strBusinessItem)  'J
                        .SubItems.Add(strESeroEmail)  'K
                        .SubItems.Add(drStock("BusinessNum").ToString.Replace("-", ""))  'L
                        .SubItems.Add("")  'M
                        .SubItems.Add(drStock("CompanyTitle").ToString)  'N
                        .SubItems.Add(drStock("OwnerName").ToString)  'O
                        .SubItems.Add(drStock("CompanyAddress").ToString)  'P
                        .SubItems.Add(drStock("BusinessType").ToString)  'Q
                        .SubItems.Add(drStock("BusinessItem").ToString)  'R
                        .SubItems.Add(drStock("eSeroEmail").ToString)  'S
                        .SubItems.Add("")  'T
                        ' Supply value is PriceSum minus PriceVat. For example, 110000 and 10000
                        ' give 100000. The same value goes into U and into the item amount AC.
                        .SubItems.Add((drStock("PriceSum") - drStock("PriceVat")).ToString)  'U
                        .SubItems.Add(drStock("PriceVat").ToString)  'V
                        .SubItems.Add("")  'W
                        ' Only the day of PayDate is written. A payment on the 5th becomes "05".
                        .SubItems.Add(CType(drStock("PayDate"), Date).ToString("dd"))  'X
                        .SubItems.Add(drStock("ProductName").ToString)  'Y
                        .SubItems.Add(drStock("UnitName").ToString)  'Z
                        .SubItems.Add(drStock("StockCount").ToString)  'AA
                        .SubItems.Add(drStock("PriceOne").ToString)  'AB
                        .SubItems.Add((drStock("PriceSum") - drStock("PriceVat")).ToString)  'AC
                        .SubItems.Add(drStock("PriceVat").ToString)  'AD
                        .SubItems.Add("")  'AE
                        .SubItems.Add("")  'AF
                        .SubItems.Add("")  'AG
                        .SubItems.Add("")  'AH
                        .SubItems.Add("")  'AI
                        .SubItems.Add("")  'AJ
                        .SubItems.Add("")  'AK
                        .SubItems.Add("")  'AL
                        .SubItems.Add("")  'AM
                        .SubItems.Add("")  'AN
                        .SubItems.Add("")  'AO
                        .SubItems.Add("")  'AP
                        .SubItems.Add("")  'AQ
                        .SubItems.Add("")  'AR
                        .SubItems.Add("")  'AS
                        .SubItems.Add("")  'AT
                        .SubItems.Add("")  'AU
                        .SubItems.Add("")  'AV
                        .SubItems.Add("")  'AW
                        .SubItems.Add("")  'AX
                        .SubItems.Add("")  'AY
                        .SubItems.Add("")  'AZ
                        .SubItems.Add("")  'BA
                        .SubItems.Add("")  'BB
                        .SubItems.Add("")  'BC
                        .SubItems.Add("")  'BD
                        .SubItems.Add("")  'BE
                        .SubItems.Add("")  'BF
                        .SubItems.Add("")  'BG

                        ' The last column is "02" when PayTF is True and "01" otherwise.
                        If CType(drStock("PayTF"), Boolean) = True Then
                            .SubItems.Add("02")  'BH
                        Else
                            .SubItems.Add("01")  'BH
                        End If

                    End With


                Next
            End If

        Catch ex As Exception
            ' Exit Sub skips the export after an error. Finally still runs, so the list and cursor
            ' are restored.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub
        Finally
            ' Restores painting and the normal cursor on both the success path and the error path.
            Me.lvTax.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

        ' Runs only after a successful build, exporting lvTax, including its five leading blank
        ' rows.
        Call RiverControl.RcExcel.fnExcelOutputNonCSV(Me.lvTax, "출고내역_홈택스용", True, True, True)
    End Sub

    ''' <summary>
    ''' Marks each selected movement as having its invoice issued by calling the tax update
    ''' procedure per row, then reloads once at the end.
    ''' </summary>
    Private Sub btnStockTaxPub_Click(sender As Object, e As EventArgs) Handles btnStockTaxPub.Click
        If Me.lvStock.SelectedItems.Count = 0 Then FUNC_MSGBOX.ShowMsg("계산서 발행 완료할 거래를 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub

        Try

            For Each lvItem As ListViewItem In Me.lvStock.SelectedItems
                ' Rows whose Tag is a String are skipped. Only the other rows are read through
                ' RcCode for their StockKey.
                If lvItem.Tag.GetType.ToString <> "System.String" Then

                    ' The procedure is called through the select helper and its result is
                    ' discarded. If a call throws, earlier rows stay updated and the reload is
                    ' skipped.
                    DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_UPDATE_TAX",
                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@StockKey", CInt(RiverControl.RcCode.fnCtype(lvItem.Tag).fnCode("StockKey")))
                                             )
                End If
            Next

            Me.update_list()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the movement list view using the configured code page.
    ''' </summary>
    Private Sub btnStockExcel_Click(sender As Object, e As EventArgs) Handles btnStockExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(Me.lvStock, "입출고현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

#End Region

#End Region


End Class
