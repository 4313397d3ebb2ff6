' Shows one product's details in a dialog that remembers its position and size in an XML file
' shared by several forms (one row per form name plus a single maximized flag). fnSetProductKey is
' the entry point: it marks loading as complete and sets the key, then fills the header fields and
' the detail list for the selected tab. update_info and update_info_detail do nothing until
' FORM_LOAD_COMPLETE_TF is set, so the key must be passed through fnSetProductKey. Tab changes
' reset the member keys and reload the detail. The graph tabs are drawn directly, and the list
' tabs go through BackgroundWorker1, which re-runs once after a cancelled load.
Imports System.ComponentModel
Imports RiverControl

Partial Public Class frmProductInfo
    Inherits frm00ShowDialog

    Public WithEvents Panel5 As Panel
    Public WithEvents Panel6 As Panel

    ''' <summary>
    ''' Clears intMemberDataKey so no previous selection carries over, then loads the header first
    ''' and the selected tab's detail second.
    ''' </summary>
    Public Sub fnSetProductKey(ProductKey As Integer)
        FORM_LOAD_COMPLETE_TF = True
        intProductKey = ProductKey : intMemberDataKey = 0
        update_info()
        update_info_detail()
    End Sub
    Public Function fnGetProductName() As String
        Return txtProductName.Text
    End Function
    '=====================================================================================================
    'Form Handles
    '=====================================================================================================
    Private Sub frmProductInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        '-----------------------------------------------------------------------------------------------------
        chUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
        '-----------------------------------------------------------------------------------------------------
        initWindowForm()
        ' Start dates are one year before now, so each list first covers the last year up to the
        ' picker's end date.
        fnSetAutoComboStockDiv(cboStockDiv, "거래 구분")
        dtpStockList.fnSetStartDate = Now.AddYears(-1)
        dtpStockChart.fnSetStartDate = Now.AddYears(-1)
        dtpMemberPayment.fnSetStartDate = Now.AddYears(-1)

        ' Disposing a TabPage removes it from its TabControl, so these tabs simply disappear.
        ' tabProductStock can be hit by both flags, and the IsDisposed check guards the second
        ' attempt.
        If Not VARS_MENUUSE.VARS_MENU_STOCK_TF Then
            If tabProductStock.IsDisposed = False Then tabProductStock.Dispose()
        End If
        If Not VARS_MENUUSE.VARS_USE_STOCK_TF Then
            Me.Text = "상품 정보"
            tabStockList.Dispose()
            tabStockGraph.Dispose()
            tabStockReal.Dispose()
            If tabProductStock.IsDisposed = False Then tabProductStock.Dispose()
        End If

    End Sub

    Private Sub frmMemberInfo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyData = Keys.Escape Then Me.Close()
    End Sub
    ''' <summary>
    ''' Restores the location and size saved for this form's Name. If the file is missing, it writes
    ''' a default file instead and leaves the designer geometry. Any failure, such as a missing
    ''' MaxForm table or a non-numeric value, falls back to 10,10 and 1024x800.
    ''' </summary>
    Private Sub initWindowForm()
        If Not DesignMode Then
            Try
                Dim dr As DataRow
                Dim int위치X As Integer = 0
                Dim int위치Y As Integer = 0
                If IO.File.Exists(strXmlFileName) Then
                    dsFormSize.Clear()
                    dsFormSize.ReadXml(strXmlFileName)
                    For Each dr In dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")
                        ' The XML columns are untyped strings, so these assignments and the
                        ' comparisons below rely on implicit conversion.
                        int위치X = dr.Item("LocationX") : int위치Y = dr.Item("LocationY")
                        ' A saved coordinate left of or above the working area is reset to 0. For
                        ' example, with the working area at X=0, a saved X of -8 becomes 0.
                        If My.Computer.Screen.WorkingArea.X > int위치X Then int위치X = 0
                        If My.Computer.Screen.WorkingArea.Y > int위치Y Then int위치Y = 0
                        Me.Location = New Point(int위치X, int위치Y)
                        If (dr.Item("SizeWidth") > 0 And dr.Item("SizeHeight") > 0) Then
                            Me.Size = New Size(dr.Item("SizeWidth"), dr.Item("SizeHeight"))
                        End If
                    Next

                    ' The flag is read from the first MaxForm row only, and a value of 1 maximizes
                    ' the window after the normal size has been applied.
                    If dsFormSize.Tables("MaxForm").Rows(0)("Value") = 1 Then
                        Me.WindowState = FormWindowState.Maximized
                    End If
                Else
                    sbNewListViewColumnSize()
                End If
            Catch ex As Exception
                Me.Location = New Point(10, 10)
                Me.Size = New Size(1024, 800)
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the geometry file on close. It drops every MaxForm row, drops the blank placeholder
    ''' rows and this form's old rows, and adds one fresh row for each, so each form keeps a single
    ''' entry. When the file does not exist yet, only the default file is created and this close is
    ''' not saved.
    ''' </summary>
    Private Sub frmProductInfo_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            If IO.File.Exists(strXmlFileName) Then

                dsFormSize.Clear()
                dsFormSize.ReadXml(strXmlFileName)

                Dim i As Integer = 0
                Dim int위치X As Integer = Me.Location.X
                Dim int위치Y As Integer = Me.Location.Y
                Dim int크기X As Integer = Me.Size.Width
                Dim int크기Y As Integer = Me.Size.Height

                Dim dr As DataRow

                ' A maximized window stores 1024x800 as its size, so the next normal-state restore
                ' uses that size. The location is still taken from the maximized window.
                If Me.WindowState = FormWindowState.Maximized Then
                    int크기X = 1024
                    int크기Y = 800
                End If
                ' Deleting from the last index down keeps the lower indexes valid while rows are
                ' removed.
                For i = dsFormSize.Tables("MaxForm").Rows.Count - 1 To 0 Step -1
                    dsFormSize.Tables("MaxForm").Rows(i).Delete()
                Next

                '기존사이즈 삭제
                For i = dsFormSize.Tables("FormSize").Select("FormName=''").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName=''")(i).Delete()
                Next

                ' Select is re-run on each pass. Rows already deleted drop out of the result, so
                ' index i still points at a live row.
                For i = dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")(i).Delete()
                Next

                dr = dsFormSize.Tables("MaxForm").NewRow
                If Me.WindowState = FormWindowState.Maximized Then
                    dr("Value") = 1
                Else
                    dr("Value") = 0
                End If
                dsFormSize.Tables("MaxForm").Rows.Add(dr)

                dr = dsFormSize.Tables("FormSize").NewRow
                dr("FormName") = Me.Name
                dr("LocationX") = int위치X
                dr("LocationY") = int위치Y
                dr("SizeWidth") = int크기X
                dr("SizeHeight") = int크기Y
                dsFormSize.Tables("FormSize").Rows.Add(dr)

                dsFormSize.WriteXml(strXmlFileName)

            Else
                sbNewListViewColumnSize()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the file's structure: a MaxForm table with one "0" row, and a FormSize table with one
    ''' row of empty strings whose blank FormName matches no form. That blank row is removed at the
    ''' next close. Errors, such as the tables already existing in dsFormSize, are ignored.
    ''' </summary>
    Private Sub sbNewListViewColumnSize()
        Try

            Dim dt As DataTable = New DataTable("MaxForm", "MaxForm")
            dt.Columns.Add("Value")
            Dim dr As DataRow = dt.NewRow
            dr("Value") = "0"
            dt.Rows.Add(dr)

            dsFormSize.Tables.Add(dt)

            dt = New DataTable("FormSize", "FormSize")
            dt.Columns.Add("FormName")
            dt.Columns.Add("LocationX")
            dt.Columns.Add("LocationY")
            dt.Columns.Add("SizeWidth")
            dt.Columns.Add("SizeHeight")
            dr = dt.NewRow
            dr("FormName") = ""
            dr("LocationX") = ""
            dr("LocationY") = ""
            dr("SizeWidth") = ""
            dr("SizeHeight") = ""
            dt.Rows.Add(dr)

            dsFormSize.Tables.Add(dt)

            dsFormSize.WriteXml(strXmlFileName)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the header fields to empty or "0", and empties the stock, real-stock and
    ''' member-payment lists and their status bars. Used when the product key is 0.
    ''' </summary>
    Private Sub init_info()
        Try
            intMemberDataKey = 0
            txtProductCode.Text = "" : txtProductGroup.Text = "" : txtProductName.Text = "" : txtTaxFreeDiv.Text = ""
            txtProductPriceIn.Text = "0" : txtProductPrice.Text = "0" : txtStableCount.Text = "0"
            txtStockCount.Text = "0"
            txtAgentName.Text = "" : txtProductStdName.Text = "" : txtProductUnitName.Text = "" : txtProductBrandName.Text = ""
            txtBarCode.Text = "" : txtProductDesc.Text = ""
            txtProductStockKeyword.Text = "" : txtStockRealKeyword.Text = "" : txtMemberPaymentKeyword.Text = ""

            lvProductStock.Items.Clear()
            lvStockReal.Items.Clear()
            lvMemberPayment.Items.Clear()
            stProductStock.fnClear()
            stStockReal.fnClear()
            stMemberPayment.fnClear()

        Catch ex As Exception
            Dim eM As String = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Loads the product header through CS_USER_PRODUCT_SELECT_DETAIL for the logged-in user. If
    ''' several rows come back, the last row's values remain in the fields.
    ''' </summary>
    Private Sub update_info()
        Dim dr As DataRow
        If FORM_LOAD_COMPLETE_TF Then
            If intProductKey = 0 Then
                init_info()
            Else
                Try
                    Cursor = Cursors.WaitCursor
                    dtMember = fnGetExecProcSelect(SV_MAIN,
                                                "CS_USER_PRODUCT_SELECT_DETAIL",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ProductKey", intProductKey)
                                                )
                    If dtMember.Rows.Count > 0 Then
                        For Each dr In dtMember.Rows
                            txtProductGroup.Text = dr.Item("GroupName").ToString
                            txtAgentName.Text = dr.Item("AgentTitle").ToString
                            txtProductName.Text = dr.Item("ProductName").ToString
                            ' TaxFreeTF is used as a Boolean, and each branch sets both the label
                            ' and its color.
                            If dr.Item("TaxFreeTF") Then
                                txtTaxFreeDiv.Text = "과세"
                                txtTaxFreeDiv.ForeColor = Color.MediumSeaGreen
                            Else
                                txtTaxFreeDiv.Text = "면세"
                                txtTaxFreeDiv.ForeColor = Color.OrangeRed
                            End If
                            txtProductCode.Text = dr.Item("ProductCode").ToString
                            txtProductStdName.Text = dr.Item("StdName").ToString
                            txtProductUnitName.Text = dr.Item("UnitName").ToString
                            txtProductBrandName.Text = dr.Item("BrandName").ToString


                            ' Numeric columns go through fnFormatComma for display.
                            txtStockCount.Text = RcUserLib.fnFormatComma(dr.Item("StockCount"))
                            txtStableCount.Text = RcUserLib.fnFormatComma(dr.Item("StableCount"))
                            txtProductPriceIn.Text = RcUserLib.fnFormatComma(dr.Item("ProductPriceIn")) '매입가
                            txtProductPrice.Text = RcUserLib.fnFormatComma(dr.Item("ProductPrice"))
                            txtBarCode.Text = dr.Item("BarCode").ToString
                            txtProductDesc.Text = dr.Item("ProductDesc").ToString
                        Next
                    Else
                        ' No row for a nonzero key marks the product as deleted. The key becomes
                        ' -2, the name shows the deleted label and both panels are disabled.
                        intProductKey = -2
                        txtProductName.Text = "삭제된 상품"
                        pnlBase.Enabled = False
                        pnlDetail.Enabled = False
                    End If
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                Finally
                    Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching tabs clears both member keys so that the new tab starts without a selection.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        intMemberKey = 0 : intMemberDataKey = 0
        update_info_detail()
    End Sub


    ''' <summary>
    ''' intProductKey is converted to Boolean, so any nonzero key, including -2, passes this check
    ''' and only 0 stops it.
    ''' </summary>
    Private Sub update_info_detail()
        If FORM_LOAD_COMPLETE_TF Then
            If intProductKey Then
                If TabControl1.SelectedTab.Name = tabStockGraph.Name Then
                    update_stock_graph()
                ElseIf TabControl1.SelectedTab.Name = tabMemberGraph.Name Then
                    update_member_graph()
                Else
                    ' While a load is still running, this call asks the worker to cancel. Another
                    ' load then starts when that run completes, so the newly selected tab is loaded.
                    If BackgroundWorker1.IsBusy Then
                        blnReloadPending = True
                        BackgroundWorker1.CancelAsync()
                    Else
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread but marshals the whole tab switch to the UI thread with Invoke.
    ''' The DoWork thread therefore waits until the list is filled.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' The worker picks the list from whichever tab is selected when it runs. The two graph
        ' tabs never get here because update_info_detail draws them directly. Controls belong to
        ' the UI thread, so the list is filled there.
        Me.Invoke(New MethodInvoker(Sub()
        Select Case TabControl1.SelectedTab.Name
            Case tabStockList.Name
                update_stock_list()
            Case tabProductStock.Name
                update_stock()
            Case tabStockReal.Name
                update_realstock()
            Case tabMemberPayment.Name
                UpdateList_Member_Payment()
        End Select
                                    End Sub))
    End Sub

    ''' <summary>
    ''' Runs after every worker run, cancelled or not, and starts at most one follow-up load for
    ''' each pending request.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' A window closed meanwhile loads nothing again.
        If blnReloadPending AndAlso Not IsDisposed Then
            blnReloadPending = False
            update_info_detail()
        End If
    End Sub

    ''' <summary>
    ''' Fills the stock movement list for the product through CS_STOCK_SELECT. It uses the date
    ''' range from dtpStockList and the keyword box, then writes the row count to stStockList.
    ''' </summary>
    Private Sub update_stock_list()
        Dim intCnt As Integer
        Dim dr As DataRow
        Dim lvi As ListViewItem

        Try
            Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_STOCK_SELECT",
                                      {
                                      New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                      New SqlClient.SqlParameter("@StartDate", dtpStockList.fnGetStartDate),
                                      New SqlClient.SqlParameter("@EndDate", dtpStockList.fnGetEndDate),
                                      New SqlClient.SqlParameter("@SearchKeyword", txtStockListKeyword.Text)
                                      })

            ' BeginUpdate suspends repainting while the rows are added, and the Finally block
            ' calls EndUpdate so the list paints again even after an error.
            lvStockList.BeginUpdate()
            lvStockList.Items.Clear()
            intCnt = 0


            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    intCnt += 1
                    ' Progress is the share of rows done, truncated. With 3 rows it reports 33, 66
                    ' and then 100.
                    BackgroundWorker1.ReportProgress(CInt(Int(intCnt / dt.Rows.Count * 100)))
                    lvi = lvStockList.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    ' Tag keeps the source DataRow with the item, wrapped in an RcCode, so later
                    ' handlers can read the full record.
                    lvi.Tag = New RcCode("", dr)
                    lvi.Text = RcUserLib.fnFormatDate(dr.Item("StockDate"))
                    lvi.SubItems.Add(RcUserLib.fnFormatDateTime(dr.Item("StockDate"), "HH:mm"))
                    ' TranDiv 1, 2 and 3 each get a colored label, and any other value leaves the
                    ' column blank so the later columns stay aligned.
                    Select Case CInt(dr.Item("TranDiv"))
                        Case 1
                            lvi.SubItems.Add("거래처").ForeColor = Color.MediumSeaGreen
                        Case 2
                            lvi.SubItems.Add("회원").ForeColor = Color.OrangeRed
                        Case 3
                            lvi.SubItems.Add("실사").ForeColor = Color.DodgerBlue
                        Case Else
                            lvi.SubItems.Add("")
                    End Select


                    lvi.SubItems.Add(dr.Item("AgentTitle").ToString) '이름
                    ' The quantity color follows its sign: OrangeRed above zero, DodgerBlue below
                    ' zero and MediumSeaGreen at zero. Exactly one branch adds the column.
                    If CInt(dr.Item("StockCount")) > 0 Then
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr.Item("StockCount").ToString)).ForeColor = Color.OrangeRed
                    ElseIf CInt(dr.Item("StockCount")) < 0 Then
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr.Item("StockCount").ToString)).ForeColor = Color.DodgerBlue
                    ElseIf CInt(dr.Item("StockCount")) = 0 Then
                        lvi.SubItems.Add(RcUserLib.fnFormatComma(dr.Item("StockCount").ToString)).ForeColor = Color.MediumSeaGreen
                    End If
                    lvi.SubItems.Add(RcUserLib.fnFormatComma(dr.Item("StockResult").ToString)) '현재고
                    lvi.SubItems.Add(RcUserLib.fnFormatDateTime(dr.Item("RegDate"), "yyyy-MM-dd HH:mm"))
                    lvi = Nothing
                Next
            End If
            ' The status bar is cleared and then shows the total row count from the query, not the
            ' number of items added.
            stStockList.fnClear()
            stStockList.fnSetText1("검색 " & CStr(dt.Rows.Count) & "건")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvStockList.EndUpdate()
            Cursor = Cursors.Default
        End Try


    End Sub


End Class
