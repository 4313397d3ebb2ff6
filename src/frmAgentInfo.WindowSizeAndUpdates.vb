' Restores and saves this window's position, size and maximized state through an XML file, and
' fills the trading-partner view from stored-procedure queries. initWindowForm reads the file when
' the form starts, and the Closing handler rewrites it. If the file is missing, either path writes
' a skeleton file and applies nothing. update_info fills the header fields for intAgentKey, and
' update_info_detail loads only the selected tab through BackgroundWorker1. Both return early
' until FORM_LOAD_COMPLETE_TF is set, and each tab loader clears and refills its own list view and
' status strip.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmAgentInfo
    Inherits frm00ShowDialog

    ' form load save
    Private Sub initWindowForm()
        ' Reading the file is skipped in the designer, so the designer never touches the settings
        ' file or moves the form.
        If Not Me.DesignMode Then
            Try
                ' When the file exists, dsFormSize is cleared before ReadXml so rows from an
                ' earlier read are not merged with the file's rows. When it is missing, a skeleton
                ' is written and the form keeps its designer position and size.
                If File.Exists(strXmlFileName) Then
                    dsFormSize.Clear()
                    dsFormSize.ReadXml(strXmlFileName)

                    Dim row1 As DataRow
                    Dim x As Integer = 0
                    Dim y As Integer = 0
                    ' Only rows whose FormName equals Me.Name are used. With several matches, the
                    ' last row read decides the final location and size.
                    For Each row1 In dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")
                        x = CInt(row1("LocationX"))
                        y = CInt(row1("LocationY"))

                        ' A saved coordinate left of or above the screen's working area is reset
                        ' to 0, so the window opens on screen. For example, a working area X of 0
                        ' and a saved x of -8 give x = 0. Coordinates beyond the right or bottom
                        ' edge are not checked.
                        If My.Computer.Screen.WorkingArea.X > x Then x = 0
                        If My.Computer.Screen.WorkingArea.Y > y Then y = 0

                        Me.Location = New Point(x, y)
                        ' The saved size is applied only when both dimensions are positive, so a
                        ' zero width or height keeps the designer size while the location is still
                        ' restored.
                        If row1("SizeWidth") > 0 And row1("SizeHeight") > 0 Then
                            Me.Size = New Size(CInt(row1("SizeWidth")), CInt(row1("SizeHeight")))
                        End If
                    Next
                    ' The maximized flag is read from the first MaxForm row, which the close
                    ' handler rewrites as the single row of that table.
                    If dsFormSize.Tables("MaxForm").Rows(0)("Value") = 1 Then
                        Me.WindowState = FormWindowState.Maximized
                    End If
                Else
                    '파일존재하지않을경우 새로생성..
                    sbNewListViewColumnSize()
                End If
            Catch ex As Exception
                ' Any failure while reading falls back to a fixed location of 10,10 and a size of
                ' 1024 by 800, even if some saved values were already applied. The error is then
                ' reported.
                Me.Location = New Point(10, 10)
                Me.Size = New Size(1024, 800)
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Saves this window's placement on close. The existing file is read first, so rows belonging
    ''' to other form names are kept and written back. If the file is missing, only the skeleton is
    ''' created, so the placement is first saved on a later close.
    ''' </summary>
    Private Sub frmProductInfo_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            If File.Exists(strXmlFileName) Then
                dsFormSize.Clear()
                dsFormSize.ReadXml(strXmlFileName)

                Dim i As Integer = 0
                Dim row1 As DataRow
                Dim x As Integer = Me.Location.X
                Dim y As Integer = Me.Location.Y
                Dim width As Integer = Me.Size.Width
                Dim height As Integer = Me.Size.Height
                ' A maximized window stores a fixed 1024 by 800 size instead of its maximized
                ' bounds, so un-maximizing after the next start gives a usable size. The location
                ' is still taken from Me.Location.
                If Me.WindowState = FormWindowState.Maximized Then
                    width = 1024
                    height = 800
                End If

                'MaxForm Delete
                For i = dsFormSize.Tables("MaxForm").Rows.Count - 1 To 0 Step -1
                    ' Every MaxForm row is removed, so after the insert below the table holds
                    ' exactly one row. Deleting from the last index down keeps the lower indexes
                    ' valid.
                    dsFormSize.Tables("MaxForm").Rows(i).Delete()
                Next
                'FormSize Blank Delete
                For i = dsFormSize.Tables("FormSize").Select("FormName=''").Length - 1 To 0 Step -1
                    ' This removes the blank placeholder row that the skeleton writer adds. The
                    ' Select is re-run on each pass, and rows already deleted drop out of its
                    ' result, so counting down stays in range.
                    dsFormSize.Tables("FormSize").Select("FormName=''")(i).Delete()
                Next
                'FormSize FormName Delete
                For i = dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'").Length - 1 To 0 Step -1
                    ' Earlier rows for this form name are removed so the file keeps one placement
                    ' row per form. Without this, duplicates would pile up and the last one read
                    ' would win at load.
                    dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")(i).Delete()
                Next

                'MaxForm Insert
                row1 = dsFormSize.Tables("MaxForm").NewRow()
                ' The flag is stored as 1 or 0, matching the comparison with 1 at load.
                If Me.WindowState = FormWindowState.Maximized Then
                    row1("Value") = 1
                Else
                    row1("Value") = 0
                End If
                dsFormSize.Tables("MaxForm").Rows.Add(row1)

                'FormSize Insert
                row1 = dsFormSize.Tables("FormSize").NewRow()
                row1("FormName") = Me.Name
                row1("LocationX") = x
                row1("LocationY") = y
                row1("SizeWidth") = width
                row1("SizeHeight") = height
                dsFormSize.Tables("FormSize").Rows.Add(row1)

                ' WriteXml replaces the file with the whole data set, including placement rows for
                ' other form names that were read above.
                dsFormSize.WriteXml(strXmlFileName)
            Else
                '파일존재하지않을경우 새로생성..
                sbNewListViewColumnSize()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a skeleton with the same two table names the load and close code expect: one MaxForm
    ''' row with Value "0" and one FormSize row with empty strings. The tables are added to
    ''' dsFormSize itself, and any failure, including a table name already present in the set, is
    ''' silently ignored.
    ''' </summary>
    Private Sub sbNewListViewColumnSize()
        Try
            Dim dtb As DataTable = New DataTable("MaxForm", "MaxForm")
            dtb.Columns.Add("Value")
            Dim row As DataRow = dtb.NewRow()
            row("Value") = "0"
            dtb.Rows.Add(row)
            dsFormSize.Tables.Add(dtb)

            ' The blank FormName on this row is what the close handler's FormName='' delete later
            ' removes.
            dtb = New DataTable("FormSize", "FormSize")
            dtb.Columns.Add("FormName")
            dtb.Columns.Add("LocationX")
            dtb.Columns.Add("LocationY")
            dtb.Columns.Add("SizeWidth")
            dtb.Columns.Add("SizeHeight")
            row = dtb.NewRow()
            row("FormName") = ""
            row("LocationX") = ""
            row("LocationY") = ""
            row("SizeWidth") = ""
            row("SizeHeight") = ""
            dtb.Rows.Add(row)
            dsFormSize.Tables.Add(dtb)

            dsFormSize.WriteXml(strXmlFileName)
        Catch ex As Exception
        End Try
    End Sub

    ' info
    Private Sub init_info()
        ' Resets the header fields, the three keyword boxes, the three detail lists and their
        ' status strips. Exceptions are swallowed, so a partially cleared form is left as is.
        Try
            ' A zero intMemberDataKey matches no product key, so the next product load preselects
            ' no item.
            intMemberDataKey = 0

            txtAgentType.Text = ""
            txtAgentTitle.Text = ""
            txtAgentTel.Text = ""
            txtAgentFax.Text = ""
            txtAgentHomepage.Text = ""
            txtBankInfo.Text = ""
            txtEtcMemo.Text = ""

            txtAgentUserName.Text = ""
            txtAgentMobile.Text = ""
            txteSeroEmail.Text = ""
            txtCompanyTitle.Text = ""
            txtOwnerName.Text = ""
            txtBusinessNum.Text = ""
            txtCompanyAddress.Text = ""
            txtBusinessType.Text = ""
            txtBusinessItem.Text = ""
            txtTranCountIn.Text = ""
            txtTranPriceIn.Text = ""
            txtUncolCountIn.Text = ""
            txtUncolPriceIn.Text = ""

            txtProductKeyword.Text = ""
            txtProductStockKeyword.Text = ""
            txtUncollectKeyword.Text = ""

            lvProduct.Items.Clear()
            lvProductStock.Items.Clear()
            lvUncollect.Items.Clear()

            stProduct.fnClear()
            stProductStock.fnClear()
            stUncollect.fnClear()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Does nothing until FORM_LOAD_COMPLETE_TF is set. An agent key of 0 clears the form instead
    ''' of querying it.
    ''' </summary>
    Private Sub update_info()
        If FORM_LOAD_COMPLETE_TF Then
            If intAgentKey = 0 Then
                init_info()
            Else
                Try
                    Me.Cursor = Cursors.WaitCursor

                    ' The agent query is filtered by both the logged-in user key and intAgentKey,
                    ' and the header text boxes are filled from every returned row, so with
                    ' several rows the last one wins.
                    dtAgent = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT", New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New System.Data.SqlClient.SqlParameter("@AgentKey", intAgentKey)})
                    If dtAgent.Rows.Count > 0 Then
                        For Each dr As DataRow In dtAgent.Rows
                            ' Only AgentType values 0, 1 and 2 have a label. Any other value
                            ' leaves the text box holding its previous text.
                            Select Case CInt(dr("AgentType"))
                                Case 0
                                    txtAgentType.Text = "매입처"
                                Case 1
                                    txtAgentType.Text = "매출처"
                                Case 2
                                    txtAgentType.Text = "매입 + 매출"
                            End Select
                            txtAgentTitle.Text = dr("AgentTitle").ToString()
                            txtAgentTel.Text = RcUserLib.fnFormatPhoneNumber(dr("AgentTel").ToString())
                            txtAgentFax.Text = RcUserLib.fnFormatPhoneNumber(dr("AgentFax").ToString())
                            txtAgentHomepage.Text = dr("AgentHomepage").ToString()
                            ' The bank name, number and owner are joined with spaces and then
                            ' trimmed, so missing parts leave no edge spaces. For example, an
                            ' empty name and owner with number 123 gives "123".
                            txtBankInfo.Text = (dr("BankName").ToString() & " " & dr("BankNumber").ToString() & " " & dr("BankOwner").ToString()).Trim()
                            txtEtcMemo.Text = dr("EtcMemo").ToString()

                            txtAgentUserName.Text = dr("AgentUserName").ToString()
                            txtAgentMobile.Text = RcUserLib.fnFormatPhoneNumber(dr("AgentMobile").ToString())
                            txteSeroEmail.Text = dr("eSeroEmail").ToString()
                            txtCompanyTitle.Text = dr("CompanyTitle").ToString()
                            txtOwnerName.Text = dr("OwnerName").ToString()
                            txtBusinessNum.Text = dr("BusinessNum").ToString()
                            txtCompanyAddress.Text = dr("CompanyAddress").ToString()
                            txtBusinessType.Text = dr("BusinessType").ToString()
                            txtBusinessItem.Text = dr("BusinessItem").ToString()

                            ' The inbound count and price boxes are blanked here so that, if the
                            ' status query below returns no rows, they stay empty instead of
                            ' keeping the previous agent's figures.
                            txtTranCountIn.Text = ""
                            txtTranPriceIn.Text = ""
                            txtUncolCountIn.Text = ""
                            txtUncolPriceIn.Text = ""
                            ' Fax sending is enabled only when the formatted fax number is
                            ' non-empty.
                            btnFaxSend.Enabled = txtAgentFax.Text.Length > 0
                        Next
                    Else
                        ' When no agent row comes back, the key is set to -2 and both panels are
                        ' disabled. The status query below then runs with -2, and
                        ' update_info_detail, which only skips key 0, still loads tabs for it.
                        intAgentKey = -2
                        txtAgentTitle.Text = "삭제된 거래처"
                        pnlBase.Enabled = False
                        pnlDetail.Enabled = False
                    End If

                    ' The status query fills eight counters, each passed through fnFormatComma and
                    ' given a unit suffix. The price suffixes mark figures in thousands.
                    dtAgent = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT_STATUS", New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New System.Data.SqlClient.SqlParameter("@AgentKey", intAgentKey)})
                    If dtAgent.Rows.Count > 0 Then
                        For Each dr As DataRow In dtAgent.Rows
                            txtTranCountIn.Text = RcUserLib.fnFormatComma(dr("TranCountIn").ToString()) & "건"
                            txtTranPriceIn.Text = RcUserLib.fnFormatComma(dr("TranPriceIn").ToString()) & "천원"
                            txtTranCountOut.Text = RcUserLib.fnFormatComma(dr("TranCountOut").ToString()) & "건"
                            txtTranPriceOut.Text = RcUserLib.fnFormatComma(dr("TranPriceOut").ToString()) & "천원"
                            txtUncolCountIn.Text = RcUserLib.fnFormatComma(dr("UncolCountIn").ToString()) & "건"
                            txtUncolPriceIn.Text = RcUserLib.fnFormatComma(dr("UncolPriceIn").ToString()) & "천원"
                            txtUncolCountOut.Text = RcUserLib.fnFormatComma(dr("UncolCountOut").ToString()) & "건"
                            txtUncolPriceOut.Text = RcUserLib.fnFormatComma(dr("UncolPriceOut").ToString()) & "천원"
                        Next
                    End If
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                Finally
                    Me.Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub

    ' info detail
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The remembered product key is reset before loading the new tab, so no stale selection is
        ' applied there.
        intMemberDataKey = 0
        update_info_detail()
    End Sub
    Private Sub update_info_detail()
        ' The checks against the load flag and key 0 match those in update_info, so no detail load
        ' happens before the header can be loaded.
        If FORM_LOAD_COMPLETE_TF AndAlso intAgentKey <> 0 Then
            ' A busy worker is asked to cancel. Another load then starts when that run completes,
            ' so the tab that was just chosen is loaded.
            If BackgroundWorker1.IsBusy Then
                blnReloadPending = True
                BackgroundWorker1.CancelAsync()
            Else
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' A window closed meanwhile loads nothing again.
        If blnReloadPending AndAlso Not IsDisposed Then
            blnReloadPending = False
            update_info_detail()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The whole load is marshalled back onto the UI thread through Invoke, because the loaders
        ' read combo boxes and text boxes and fill list views. The worker thread only waits for
        ' that call to finish.
        Me.Invoke(New MethodInvoker(Sub()
        ' The tab is matched by control name. A selected tab other than these three loads nothing.
        Select Case TabControl1.SelectedTab.Name
            Case tabProduct.Name
                update_product()
            Case tabProductStock.Name
                update_stock()
            Case tabUnPayList.Name
                update_uncollect()
        End Select
                                    End Sub))
    End Sub
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The product query is filtered by the agent, the group, spec and brand combo values,
            ' and the keyword text. The result is kept in the shared dt field, which the other tab
            ' loaders also overwrite.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_STOCK_SELECT_LIST",
                                            New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                      New System.Data.SqlClient.SqlParameter("@AgentKey", intAgentKey),
                                                                                      New System.Data.SqlClient.SqlParameter("@ProductGroupKey", RcCode.fnGetComboValue(cboProductGroup)),
                                                                                      New System.Data.SqlClient.SqlParameter("@StdKey", RcCode.fnGetComboValue(cboProductStd)),
                                                                                      New System.Data.SqlClient.SqlParameter("@BrandKey", RcCode.fnGetComboValue(cboProductBrand)),
                                                                                      New System.Data.SqlClient.SqlParameter("@SearchKeyword", txtProductKeyword.Text)})
            lvProduct.BeginUpdate()
            lvProduct.Items.Clear()
            Dim nowCnt As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    nowCnt += 1
                    ' Progress is the share of rows handled so far, rounded down. For example, row
                    ' 3 of 8 gives Floor(37.5) = 37, and the last row always gives 100.
                    BackgroundWorker1.ReportProgress(Math.Floor((nowCnt / dt.Rows.Count) * 100))

                    Dim lvi As ListViewItem = lvProduct.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", dr)
                    lvi.Text = dr("ProductCode")
                    lvi.SubItems.Add(dr("ProductName").ToString())   '품목
                    lvi.SubItems.Add(dr("StdName").ToString())    '규격
                    lvi.SubItems.Add(dr("UnitName").ToString())  '단위
                    lvi.SubItems.Add(dr("BrandName").ToString())    '브랜드
                    ' The stock cell color is chosen by the first branch that holds. A stock of 0
                    ' or below gives OrangeRed. A positive stock below StableCount gives Orange,
                    ' for example 3 against 10. A stock at or above StableCount gives
                    ' MediumSeaGreen.
                    If dr("StockCount") <= 0 Then
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString())).ForeColor = Color.OrangeRed    '재고
                    ElseIf dr("StockCount") < dr("StableCount") Then
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString())).ForeColor = Color.Orange    '재고
                    ElseIf dr("StockCount") >= dr("StableCount") Then
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString())).ForeColor = Color.MediumSeaGreen    '재고
                    Else
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString()))    '재고
                    End If
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StableCount").ToString()))    '안전재고
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("ProductPriceIn").ToString()))    '매입단가
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("ProductPrice").ToString()))    '매출단가
                    ' The TaxFreeTF flag chooses both the label and its color. Per-cell colors
                    ' only show because UseItemStyleForSubItems was turned off above.
                    If CBool(dr("TaxFreeTF")) = True Then
                        lvi.SubItems.Add("과세").ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add("면세").ForeColor = Color.OrangeRed
                    End If
                    ' The item whose ProductKey equals intMemberDataKey is selected. After a tab
                    ' switch or init_info the key is 0.
                    If intMemberDataKey = CInt(dr("ProductKey")) Then lvi.Selected = True
                    lvi = Nothing
                Next
            End If

            stProduct.fnClear()
            stProduct.fnSetText1("품목 " & CStr(dt.Rows.Count) & "건")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate and the cursor reset sit in Finally, so a failure during filling still
            ' lets the list view repaint and restores the cursor.
            lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub update_stock()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The stock history is filtered by the agent, the selected stock direction, the start
            ' and end of dtpStockDate's range, and the keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_SELECT_LIST",
                                            New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                      New System.Data.SqlClient.SqlParameter("@AgentKey", intAgentKey),
                                                                                      New System.Data.SqlClient.SqlParameter("@StockDiv", cboStockDiv.fnGetSelectedKey()),
                                                                                      New System.Data.SqlClient.SqlParameter("@StartDate", dtpStockDate.fnGetStartDate),
                                                                                      New System.Data.SqlClient.SqlParameter("@EndDate", dtpStockDate.fnGetEndDate),
                                                                                      New System.Data.SqlClient.SqlParameter("@SearchKeyword", txtProductStockKeyword.Text)
                                            })
            lvProductStock.BeginUpdate()
            lvProductStock.Items.Clear()
            Dim nowCnt As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    nowCnt += 1
                    BackgroundWorker1.ReportProgress(Math.Floor((nowCnt / dt.Rows.Count) * 100))

                    Dim lvi As ListViewItem = lvProductStock.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", dr)

                    ' StockDiv true and false pick the first-column label, and the whole row's
                    ' text color, blue or orange-red.
                    If CBool(dr("StockDiv")) = True Then
                        lvi.Text = "입고"
                        lvi.ForeColor = Color.DodgerBlue
                    Else
                        lvi.Text = "출고"
                        lvi.ForeColor = Color.OrangeRed
                    End If
                    lvi.SubItems.Add(RcUserLib.fnFormatDate(dr("StockDate").ToString()))    '출고일
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString()))   '수량
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("StockResult").ToString()))   '재고
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("PriceOne").ToString()))   '단가
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("PriceSum").ToString()))   '합계
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("PriceVat").ToString()))   '부가세
                    If CBool(dr("PayTF")) = True Then
                        lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen    '입금여부
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed    '입금여부
                    End If

                    ' The three known payment methods get fixed colors. Any other value, including
                    ' an empty one, is shown as stored in Violet.
                    Select Case dr("PayMethod").ToString()
                        Case "현금"
                            lvi.SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                        Case "카드"
                            lvi.SubItems.Add("카드").ForeColor = Color.OrangeRed
                        Case "무통장"
                            lvi.SubItems.Add("무통장").ForeColor = Color.DodgerBlue
                        Case Else
                            lvi.SubItems.Add(dr("PayMethod").ToString()).ForeColor = Color.Violet
                    End Select
                    lvi.SubItems.Add(RcUserLib.fnFormatDate(dr("PayDate").ToString()))    '입금일
                    If CBool(dr("TaxTF")) = True Then
                        lvi.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen    '계산서
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed  '계산서
                    End If

                    If CBool(dr("StateTF")) = True Then
                        lvi.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen    '명세서
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed '명세서
                    End If

                    lvi.SubItems.Add(dr("EtcMemo").ToString()) '메모

                    lvi = Nothing
                Next
            End If

            stProductStock.fnClear()
            stProductStock.fnSetText1("검색 " & CStr(dt.Rows.Count) & "건")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvProductStock.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub update_uncollect()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The fixed values 2, 3 and 0 for DealDiv, StockDiv and PayTF are sent with every
            ' call, together with the login-wide member, group and login-user settings. Only the
            ' agent key and keyword vary with this form.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT_LIST_V5",
                                            New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                      New System.Data.SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                                                      New System.Data.SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                                                      New System.Data.SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                                                      New System.Data.SqlClient.SqlParameter("@DealDiv", 2),
                                                                                      New System.Data.SqlClient.SqlParameter("@StockDiv", 3),
                                                                                      New System.Data.SqlClient.SqlParameter("@AgentKey", intAgentKey),
                                                                                      New System.Data.SqlClient.SqlParameter("@PayTF", 0),
                                                                                      New System.Data.SqlClient.SqlParameter("@SearchKeyword", txtUncollectKeyword.Text)
                                            })
            lvUncollect.BeginUpdate()
            lvUncollect.Items.Clear()
            Dim nowCnt As Integer = 0
            ' These counters are Long for the price sums, so totals over many rows are not limited
            ' to the Integer range.
            Dim unpaidCountIn As Integer = 0
            Dim unpaidPriceIn As Long = 0
            Dim unpaidCountOut As Integer = 0
            Dim unpaidPriceOut As Long = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    nowCnt += 1
                    BackgroundWorker1.ReportProgress(Math.Floor((nowCnt / dt.Rows.Count) * 100))

                    Dim lvi As ListViewItem = lvUncollect.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", dr)
                    lvi.Text = RcUserLib.fnFormatDateTime(dr("AccountDate"), "MM-dd HH:mm")    '거래일
                    ' An AccountDiv of 0 or 1 picks the direction label and color. Any other value
                    ' adds no direction column here.
                    Select Case CInt(dr("AccountDiv"))  '지출입금구분
                        Case 0
                            lvi.SubItems.Add("지출").ForeColor = Color.DodgerBlue
                        Case 1
                            lvi.SubItems.Add("수입").ForeColor = Color.OrangeRed
                    End Select
                    lvi.SubItems.Add(dr("AccountDivName").ToString())    '거래구분
                    lvi.SubItems.Add(dr("AccountDetail").ToString())    '거래내역
                    ' The Price of an AccountDiv 0 row goes in the second amount column and is
                    ' added to the outgoing totals. The Price of an AccountDiv 1 row goes in the
                    ' first amount column and is added to the incoming totals. For example, two
                    ' rows of type 1 priced 5000 and 3000 give an incoming count of 2 and a sum of
                    ' 8000.
                    Select Case CInt(dr("AccountDiv"))  '지출입금구분
                        Case 0
                            lvi.SubItems.Add("")   '입금
                            lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("Price").ToString())).ForeColor = Color.DodgerBlue   '출금
                            unpaidCountOut += 1
                            unpaidPriceOut += dr("Price")    '미수금액
                        Case 1
                            lvi.SubItems.Add(RcUserLib.fnFormatComma(dr("Price").ToString())).ForeColor = Color.OrangeRed  '입금
                            lvi.SubItems.Add("") '출금
                            unpaidCountIn += 1
                            unpaidPriceIn += dr("Price")    '미수금액
                    End Select
                    If CBool(dr("TaxTF")) = True Then
                        lvi.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen    '계산서
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed  '계산서
                    End If
                    If CBool(dr("StateTF")) = True Then
                        lvi.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen    '명세서
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed '명세서
                    End If
                    lvi.SubItems.Add(dr("EtcMemo").ToString()) '메모

                    lvi = Nothing
                Next
            End If

            ' The strip shows the total row count, then the incoming count and sum, then the
            ' outgoing count and sum, each passed through fnFormatComma.
            stUncollect.fnClear()
            stUncollect.fnSetText1("검색 " & CStr(dt.Rows.Count) & "건")
            stUncollect.fnSetText2("미수금 " & RcUserLib.fnFormatComma(CStr(unpaidCountIn)) & "건")
            stUncollect.fnSetText3("합계 " & RcUserLib.fnFormatComma(CStr(unpaidPriceIn)) & "원")
            stUncollect.fnSetText4("미지급 " & RcUserLib.fnFormatComma(CStr(unpaidCountOut)) & "건")
            stUncollect.fnSetText5("합계 " & RcUserLib.fnFormatComma(CStr(unpaidPriceOut)) & "원")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvUncollect.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' fax
    Private Sub btnFaxSend_Click(sender As Object, e As EventArgs) Handles btnFaxSend.Click
        ' The fax number is passed exactly as shown in the text box, that is, after the phone
        ' formatting applied in update_info.
        Call sbFaxSend(txtAgentFax.Text)
    End Sub
End Class
