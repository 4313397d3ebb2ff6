' Fills and refreshes the product-management lists of this user control, one list set per tab,
' from stored procedures keyed by the logged-in user. update_list is the single entry point. The
' product tab reloads groups, then products, then the options of the selected product, all
' synchronously. Every other tab runs on BackgroundWorker1 behind a progress panel, and a refresh
' that arrives mid-run is replayed when the run completes. The fields intGroupKey, intProductKey
' and intOptionKey carry the current selection between reloads, so each list re-selects its
' remembered row after refilling, and a tab change resets them all.
Partial Public Class ucProductList
    Inherits uc00UserControl

    ''' <summary>
    ''' Builds the filter combos. Each hand-built combo starts with a header entry keyed -1, meaning
    ''' no filter. For each product-stock combo, its list is copied into the matching modify-all
    ''' combo right after it is filled, so the copy must follow the fill.
    ''' </summary>
    Private Sub sbInitCombo()
        '판매 여부
        cboUseTF.Items.Add(New RiverControl.RcCode("판매 여부", -1))
        cboUseTF.Items.Add(New RiverControl.RcCode("판매중", 1))
        cboUseTF.Items.Add(New RiverControl.RcCode("판매중지", 0))
        ' Key 1 is the on-sale entry added above, so update_product's @UseTF starts from that
        ' value rather than from the -1 header.
        cboUseTF.fnSetKey("") = 1
        '판매 형태
        FUNC_COMBO.fnSetAutoComboProductType(cboProductType, "판매 형태")
        '과세 구분
        cboTaxFreeTF.Items.Add(New RiverControl.RcCode("과세 구분", -1))
        cboTaxFreeTF.Items.Add(New RiverControl.RcCode("과세", 1))
        cboTaxFreeTF.Items.Add(New RiverControl.RcCode("면세", 0))
        ' Tax filter starts on the -1 header entry, so no tax filter is applied at first.
        cboTaxFreeTF.fnSetKey("") = -1
        '상품 그룹
        FUNC_COMBO.fnSetAutoComboProductGroup(cboProductStockProductGroup, "상품 그룹")
        ' The product-stock combo is the source and the modify-all combo receives its items, so
        ' the source must already be filled here.
        RiverControl.RcCode.fnSetComboCopy(cboProductStockProductGroup, cboModifyAllProductGroup)
        '매입처
        FUNC_COMBO.fnSetAutoComboAgent(cboProductStockAgent, "매입처")
        RiverControl.RcCode.fnSetComboCopy(cboProductStockAgent, cboModifyAllAgent)
        '규격
        FUNC_COMBO.fnSetAutoComboStd(cboProductStockStd, "규격")
        RiverControl.RcCode.fnSetComboCopy(cboProductStockStd, cboModifyAllStd)
        '브랜드
        FUNC_COMBO.fnSetAutoComboBrand(cboProductStockBrand, "브랜드")
        RiverControl.RcCode.fnSetComboCopy(cboProductStockBrand, cboModifyAllBrand)
        '거래처 구분
        FUNC_COMBO.fnSetAutoComboAgentType(cboAgentType, "거래처 구분")
        '거래 구분
        FUNC_COMBO.fnSetAutoComboStockDiv(cboStockDiv, "거래 구분")
        '날짜
        dtpStockDate.fnSetDateThisMonth()
    End Sub

    Public Sub fnCallRefresh()
        ' Public refresh hook; it goes through update_list, so it is ignored before the form
        ' finishes loading and is deferred while the worker is busy.
        update_list()
    End Sub

    Public Sub fnCallMemberInfoPopup()

    End Sub

    Private Sub update_list()
        ' Refreshes requested during form load, including tab events raised while controls are
        ' being set up, are dropped until the load flag is set.
        If FORM_LOAD_COMPLETE_TF = False Then
            Exit Sub
        End If

        ' A refresh that arrives while a background load runs requests cancellation and returns.
        ' Another load then starts when that run completes.
        If BackgroundWorker1.IsBusy = True Then
            blnReloadPending = True
            '백그라운드가 작동 중이면 취소
            BackgroundWorker1.CancelAsync()
            Exit Sub
        End If

        ' The product tab is filled directly on the UI thread without the progress panel; all
        ' other tabs go through the worker.
        If TabControl1.SelectedTab.Name = tabProduct.Name Then
            '상품 그룹 업데이트
            update_product_group()
            '상품 업데이트
            update_product()
        Else
            ' Counters are zeroed here because update_product_stock adds to intWork per row and
            ' divides by the row count to get the percentage; leftover values would start the bar
            ' above 0.
            intWork = 0
            intWorkRate = 0
            txtRate.Text = "0"
            pnlProgress.Visible = True
            pnlProgress.BringToFront()
            '백그라운드 워커 작동
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread but does all its filling inside Invoke, so the update methods and
    ''' their own exception handlers execute on the UI thread; this Catch sees only what escapes
    ''' Invoke.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' The work done depends on the selected tab. A tab not listed here does nothing. The
            ' lists are filled on the UI thread (Mono's controls fail when filled from the worker's).
            Invoke(Sub()
                       Select Case TabControl1.SelectedTab.Name
                           Case tabProductStock.Name
                               '상품 재고
                               update_product_stock()
                           Case tabAgent.Name
                               '거래처
                               update_agent()
                           Case tabStock.Name
                               '거래
                               update_stock()
                           Case tabProductModifyAll.Name
                               '일괄변경
                               update_modify_all()
                       End Select
                   End Sub)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Receives the value passed to ReportProgress by update_product_stock, e.g. 25 shows as
        ' "25 %".
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = CStr(ProgressBar1.Value) & " %"
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Always hides the panel, even after a cancelled or failed run.
        pnlProgress.Visible = False

        If blnReloadPending = True Then
            ' The flag is cleared before update_list runs, so a further refresh arriving during
            ' the replayed run can set it again. The replay reads the tab selected at that time,
            ' not the one that started the original run.
            blnReloadPending = False
            update_list()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Selection is reset on every tab change; -1 selects the all-groups row, and 0 product and
        ' option keys mean none is selected, which empties the option list.
        intGroupKey = -1
        intProductKey = 0
        intOptionKey = 0
        intAgentKey = 0
        intStockKey = 0
        update_list()
    End Sub

    '상품 그룹
    Private Sub update_product_group()
        ' Lists product groups as three kinds of row: a fixed all-groups row keyed -1, one row per
        ' database group keyed by GroupKey with its product count, and a fixed no-group row keyed
        ' 0. The row whose key equals intGroupKey is re-selected, and update_product then passes
        ' intGroupKey as @GroupKey.
        Try
            Cursor = Cursors.WaitCursor

            dtProductGroup = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvProductGroup.BeginUpdate()
            lvProductGroup.Items.Clear()
            Dim lvi As ListViewItem

            '전체 보기
            lvi = lvProductGroup.Items.Add("", 9)
            lvi.UseItemStyleForSubItems = True
            lvi.BackColor = Color.LightYellow
            lvi.Tag = New RiverControl.RcCode("", -1)
            lvi.Text = "전체 상품 그룹"
            lvi.SubItems.Add("")

            ' -1 is the value set on tab change, so entering the tab selects this row.
            If intGroupKey = -1 Then
                lvi.Selected = True
                lvi.EnsureVisible()
            End If

            lvi = Nothing

            Dim drRow As DataRow

            If dtProductGroup.Rows.Count > 0 Then
                For Each drRow In dtProductGroup.Rows
                    lvi = lvProductGroup.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", CInt(drRow("GroupKey")))
                    lvi.Text = drRow("GroupName").ToString
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ProductCount").ToString))

                    If intGroupKey = CInt(drRow("GroupKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    lvi = Nothing
                Next
            End If

            '그룹 없음
            lvi = lvProductGroup.Items.Add("", 0)
            lvi.UseItemStyleForSubItems = False
            lvi.Tag = New RiverControl.RcCode("", 0)
            lvi.Text = "그룹 없음"
            lvi.ForeColor = Color.DodgerBlue
            lvi.SubItems.Add("")

            If intGroupKey = 0 Then
                lvi.Selected = True
                lvi.EnsureVisible()
            End If

            lvi = Nothing

            ' The count covers database groups only; the two fixed rows are not included.
            stProduct.fnSetText1("그룹 " & dtProductGroup.Rows.Count & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' In Finally so the list is unfrozen and the cursor restored even when the query or a
            ' row conversion throws.
            lvProductGroup.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    '상품
    Private Sub update_product()
        ' Queries products with the four filters and the selected group, and writes one row per
        ' product. ProductType picks the label and colour: 0, 1, 2, 3, 4 and 99, where 99 is a set
        ' product with most columns left blank. Afterwards it reloads the option list for
        ' intProductKey.
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@UseTF", cboUseTF.fnGetSelectedKey()),
            New SqlClient.SqlParameter("@ProductType", cboProductType.fnGetSelectedKey()),
            New SqlClient.SqlParameter("@TaxFreeTF", cboTaxFreeTF.fnGetSelectedKey()),
            New SqlClient.SqlParameter("@GroupKey", intGroupKey),
            New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text))

            lvProduct.BeginUpdate()
            lvProduct.Items.Clear()

            If dt.Rows.Count > 0 Then
                Dim drRow As DataRow
                Dim lvi As ListViewItem

                For Each drRow In dt.Rows
                    lvi = lvProduct.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", drRow)

                    ' Favourite products swap the row image to index 4.
                    If CBool(drRow("FavorTF")) = True Then
                        lvi.ImageIndex = 4
                    End If

                    Select Case CInt(drRow("ProductType"))
                        Case 0
                            lvi.Text = "판매"
                            lvi.ForeColor = Color.MediumSeaGreen
                        Case 1
                            lvi.Text = "기간"
                            lvi.ForeColor = Color.DodgerBlue
                        Case 2
                            lvi.Text = "쿠폰"
                            lvi.ForeColor = Color.OrangeRed
                        Case 3
                            lvi.Text = "시간"
                            lvi.ForeColor = Color.MediumOrchid
                        Case 4
                            lvi.Text = "대여"
                            lvi.ForeColor = Color.DarkOrange
                        Case 99
                            lvi.Text = "세트"
                            lvi.ForeColor = Color.Gold
                    End Select

                    lvi.SubItems.Add(drRow("ProductName").ToString)

                    ' Regular products fill 15 sub-items; the set branch below fills 13, placing
                    ' its price and use mark in the same columns as regular rows.
                    If CInt(drRow("ProductType")) <> 99 Then
                        If CInt(drRow("OptionCount")) = 0 Then
                            lvi.SubItems.Add("")
                        Else
                            lvi.SubItems.Add("+" & drRow("OptionCount").ToString).ForeColor = Color.DodgerBlue
                        End If
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ProductPriceIn").ToString))
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ProductPrice").ToString))

                        ' A MemberPoint of -1 is shown as the "기초설정" label, not as a number; any
                        ' other value is formatted with commas in blue.
                        If CInt(drRow("MemberPoint")) = -1 Then
                            lvi.SubItems.Add("기초설정")
                        Else
                            lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("MemberPoint").ToString)).ForeColor = Color.DodgerBlue
                        End If

                        ' Type 0 leaves both limit columns blank. Other types show the month/day
                        ' limit: LimitMonth 3 and LimitDay 10 give "3개월 10일", and both 0 give
                        ' "무기한" in orange-red.
                        If CInt(drRow("ProductType")) = 0 Then
                            lvi.SubItems.Add("")
                            lvi.SubItems.Add("")
                        Else
                            If CInt(drRow("LimitMonth")) > 0 And CInt(drRow("LimitDay")) > 0 Then
                                lvi.SubItems.Add(drRow("LimitMonth").ToString & "개월 " & drRow("LimitDay").ToString & "일")
                            ElseIf CInt(drRow("LimitMonth")) > 0 Then
                                lvi.SubItems.Add(drRow("LimitMonth").ToString & "개월")
                            ElseIf CInt(drRow("LimitDay")) > 0 Then
                                lvi.SubItems.Add(drRow("LimitDay").ToString & "일")
                            Else
                                lvi.SubItems.Add("무기한").ForeColor = Color.OrangeRed
                            End If

                            ' The second limit column applies only to type 2, as a use count with
                            ' "회", and type 3, as hours with "시간"; every other type leaves it
                            ' blank.
                            If CInt(drRow("ProductType")) = 2 Then
                                lvi.SubItems.Add(drRow("LimitCount").ToString & "회")
                            ElseIf CInt(drRow("ProductType")) = 3 Then
                                lvi.SubItems.Add(drRow("LimitTime").ToString & "시간")
                            Else
                                lvi.SubItems.Add("")
                            End If
                        End If

                        '주간 사용 제한
                        If CInt(drRow("AttendPerWeek")) = 0 Then
                            lvi.SubItems.Add("")
                        Else
                            lvi.SubItems.Add(drRow("AttendPerWeek").ToString & "회")
                        End If

                        ' True is labelled "과세", matching key 1 of cboTaxFreeTF, so the list and
                        ' the tax filter use the same mapping.
                        If CBool(drRow("TaxFreeTF")) = True Then
                            lvi.SubItems.Add("과세").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("면세").ForeColor = Color.OrangeRed
                        End If

                        If CBool(drRow("UseTF")) = True Then
                            lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        If CBool(drRow("ManageTF")) = True Then
                            lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        ' When stock is tracked, a filled dot marks automatic stock-out and a
                        ' hollow one manual, followed by the count. Untracked products show × and
                        ' a blank count.
                        If CBool(drRow("StockTF")) = True Then
                            '재고관리 여부가 True
                            If CBool(drRow("AutoStockOutTF")) = True Then
                                lvi.SubItems.Add("●").ForeColor = Color.MediumSeaGreen
                            Else
                                lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                            End If
                            lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("StockCount").ToString))
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                            lvi.SubItems.Add("")
                        End If

                        If CBool(drRow("OutReserveTF")) = True Then
                            lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        If drRow("OutProductImage").ToString.Length > 0 Then
                            lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                    Else
                        '구성 상품
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ProductPrice").ToString))
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")

                        If CBool(drRow("UseTF")) = True Then
                            lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                        lvi.SubItems.Add("")
                    End If

                    ' Keeps the previously chosen product selected and scrolled into view after
                    ' the reload.
                    If intProductKey = CInt(drRow("ProductKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    lvi = Nothing
                Next
            End If

            ' Item count equals the number of returned rows, since every row adds exactly one
            ' item.
            stProduct.fnSetText2("상품 " & lvProduct.Items.Count & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvProduct.EndUpdate()
            Cursor = Cursors.Default
        End Try

        ' Runs after Finally, so options are reloaded even if the product query failed. The option
        ' key is cleared first, so no option stays selected. This call also replaces dt with the
        ' option rows.
        intOptionKey = 0
        update_product_option()
    End Sub

    '옵션
    Private Sub update_product_option()
        ' Switches the shared lvOption columns to option layout: name, hidden count, price, use
        ' mark, hidden sale. update_product_set uses the same list with the opposite widths.
        Try
            chOptionName.Text = "옵션"
            chOptionName.Width = 120
            chCount.Width = 0
            chUseTF.Width = 60
            chSale.Width = 0
        Catch ex As Exception
        End Try

        ' With no product selected the list is just emptied and no query runs.
        If intProductKey = 0 Then
            lvOption.Items.Clear()
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_SELECT",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@ProductKey", intProductKey),
            New SqlClient.SqlParameter("@UseOnlyTF", 0))

            lvOption.BeginUpdate()
            lvOption.Items.Clear()

            If dt.Rows.Count > 0 Then
                Dim drRow As DataRow
                Dim lvi As ListViewItem

                For Each drRow In dt.Rows
                    lvi = lvOption.Items.Add(drRow("OptionName").ToString, 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", drRow)

                    ' Blank sub-items fill the hidden count and sale columns, keeping price and
                    ' use under their headers.
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("OptionPrice").ToString))

                    If CBool(drRow("UseTF")) = True Then
                        lvi.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    lvi.SubItems.Add("")

                    If intOptionKey = CInt(drRow("OptionKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    lvi = Nothing
                Next
            End If

            stProduct.fnSetText3("옵션 " & dt.Rows.Count & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvOption.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    '구성 상품
    Private Sub update_product_set()
        ' Same shared list in set layout: the count and sale columns are shown and the use column
        ' is hidden. Each row shows a component product's quantity, pay and sale. SetKey is
        ' matched against intOptionKey to restore the selection.
        Try
            chOptionName.Text = "구성상품"
            chOptionName.Width = 100
            chCount.Width = 60
            chUseTF.Width = 0
            chSale.Width = 80
        Catch ex As Exception
        End Try

        If intProductKey = 0 Then
            lvOption.Items.Clear()
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_SELECT",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@ProductKey", intProductKey))

            lvOption.BeginUpdate()
            lvOption.Items.Clear()

            If dt.Rows.Count > 0 Then
                Dim drRow As DataRow
                Dim lvi As ListViewItem

                For Each drRow In dt.Rows
                    lvi = lvOption.Items.Add(drRow("ProductName").ToString, 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", drRow)

                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("SetProductCount").ToString))
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("SetProductPay").ToString))
                    ' Blank entry for the use column, which this layout hides.
                    lvi.SubItems.Add("")
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("SetProductSale").ToString))

                    If intOptionKey = CInt(drRow("SetKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    lvi = Nothing
                Next
            End If

            stProduct.fnSetText3("구성상품 " & dt.Rows.Count & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvOption.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    '상품 재고
    Private Sub update_product_stock()
        ' Fills the product-stock tab from the four combo filters and the keyword. It reports
        ' progress per row to BackgroundWorker1, using the intWork counter that update_list reset.
        ' Stock counts are coloured against the stable level.
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_STOCK_SELECT_LIST",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@ProductGroupKey", RiverControl.RcCode.fnGetComboValue(cboProductStockProductGroup)),
            New SqlClient.SqlParameter("@AgentKey", RiverControl.RcCode.fnGetComboValue(cboProductStockAgent)),
            New SqlClient.SqlParameter("@StdKey", RiverControl.RcCode.fnGetComboValue(cboProductStockStd)),
            New SqlClient.SqlParameter("@BrandKey", RiverControl.RcCode.fnGetComboValue(cboProductStockBrand)),
            New SqlClient.SqlParameter("@SearchKeyword", txtProductStockKeyword.Text))

            lvProductStock.BeginUpdate()
            lvProductStock.Items.Clear()

            If dt.Rows.Count > 0 Then
                Dim drRow As DataRow
                Dim lvi As ListViewItem

                For Each drRow In dt.Rows
                    intWork += 1
                    ' E.g. 200 rows at row 50 gives 25; a report is sent whenever the floored rate
                    ' differs from the bar's value, and always on the last row.
                    intWorkRate = intWork / dt.Rows.Count * 100

                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    lvi = lvProductStock.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", drRow)

                    lvi.Text = CStr(drRow("AgentTitle"))
                    lvi.SubItems.Add(drRow("ProductCode").ToString)
                    lvi.SubItems.Add(drRow("ProductName").ToString)
                    lvi.SubItems.Add(drRow("StdName").ToString)
                    lvi.SubItems.Add(drRow("UnitName").ToString)
                    lvi.SubItems.Add(drRow("BrandName").ToString)

                    ' Orange-red at zero or below, orange below the stable count, green otherwise;
                    ' e.g. stock 3 with stable 5 is orange.
                    If drRow("StockCount") <= 0 Then
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("StockCount").ToString)).ForeColor = Color.OrangeRed
                    ElseIf drRow("StockCount") < drRow("StableCount") Then
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("StockCount").ToString)).ForeColor = Color.Orange
                    ElseIf drRow("StockCount") >= drRow("StableCount") Then
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("StockCount").ToString)).ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("StockCount").ToString))
                    End If
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("StableCount").ToString))
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ProductPriceIn").ToString))
                    lvi.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(drRow("ProductPrice").ToString))

                    If CBool(drRow("TaxFreeTF")) = True Then
                        lvi.SubItems.Add("과세").ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add("면세").ForeColor = Color.OrangeRed
                    End If

                    ' Selection is restored without EnsureVisible, so the row may sit off-screen.
                    If intProductKey = CInt(drRow("ProductKey")) Then
                        lvi.Selected = True
                    End If

                    lvi = Nothing
                Next
            End If

            ' Status text is cleared before the row count is written.
            stProductStock.fnClear()
            stProductStock.fnSetText1("품목 " & dt.Rows.Count & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvProductStock.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
