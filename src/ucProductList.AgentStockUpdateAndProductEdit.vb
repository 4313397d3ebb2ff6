' Fills the agent, stock-movement and bulk-edit list views from stored procedures, and handles the
' product-group and product buttons of the product list control. Each fill method runs a query
' into the shared dt field and rebuilds its ListView between BeginUpdate and EndUpdate. It stores
' each source DataRow in its item's Tag as an RcCode, reports progress through BackgroundWorker1
' from the shared intWork counter, and writes counts to its status control. Selection handlers
' keep intGroupKey, intProductKey and intProductType current. The add, modify, delete and reorder
' handlers read those fields, open a dialog or call a procedure, and then reload the affected
' list.
Imports System.ComponentModel
Imports RiverControl

Partial Public Class ucProductList
    Inherits RenriLia.uc00UserControl


    '거래처 리스트
    Private Sub update_agent()
        ' Any exception from the query or the fill goes to fnErrorReport. The Finally block ends
        ' the list update and restores the cursor whether or not the fill failed.
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The search takes the logged-in user key, the agent type chosen in cboAgentType and
            ' the keyword text, and the result replaces the shared dt.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlClient.SqlParameter("@AgentType", cboAgentType.fnGetSelectedKey),
                                     New SqlClient.SqlParameter("@SearchKeyword", txtAgentKeyword.Text))

            ' BeginUpdate stops the ListView repainting while every item is cleared and re-added,
            ' and EndUpdate in the Finally block lets it repaint once.
            lvAgent.BeginUpdate()
            lvAgent.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' intWork is not reset in this method, so it must be zero before the loop for
                    ' the rate to end at 100. With 200 rows each row adds 0.5, so a report is sent
                    ' only when the floored percent differs from ProgressBar1.Value, or on the
                    ' last row.
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    With lvAgent.Items.Add("", 0)
                        ' With this False, the colour set below applies only to the first column
                        ' and not to the whole row.
                        .UseItemStyleForSubItems = False
                        ' The whole DataRow is wrapped in RcCode and kept on the item, so its
                        ' columns stay attached to the row the user picks.
                        .Tag = New RcCode("", dr)
                        ' AgentType 0 is purchase, 1 is sales and 2 is both, each with its own
                        ' colour. Any other value leaves the first column blank and uncoloured.
                        Select Case CInt(dr("AgentType"))
                            Case 0 : .Text = "매입" : .ForeColor = Color.DodgerBlue
                            Case 1 : .Text = "매출" : .ForeColor = Color.OrangeRed
                            Case 2 : .Text = "매입+매출" : .ForeColor = Color.MediumSeaGreen
                        End Select
                        .SubItems.Add(dr("AgentTitle").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("AgentTel").ToString))
                        .SubItems.Add(dr("AgentUserName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("AgentMobile").ToString))
                        .SubItems.Add(dr("eSeroEmail").ToString)
                        .SubItems.Add(dr("EtcMemo").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate").ToString))
                        ' Reselects the row whose key matches intAgentKey, so a refresh keeps the
                        ' earlier choice highlighted.
                        If intAgentKey = CInt(dr("AgentKey")) Then .Selected = True
                    End With
                Next
            End If

            stAgent.fnClear()
            ' The status text shows how many rows the search returned, including zero.
            stAgent.fnSetText1("검색 " & dt.Rows.Count & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAgent.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '입출고 리스트
    Private Sub update_stock()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Filters by stock division, the start and end dates of dtpStockDate and the keyword,
            ' for the logged-in user.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_SELECT_LIST",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlClient.SqlParameter("@StockDiv", cboStockDiv.fnGetSelectedKey),
                                     New SqlClient.SqlParameter("@StartDate", dtpStockDate.fnGetStartDate),
                                     New SqlClient.SqlParameter("@EndDate", dtpStockDate.fnGetEndDate),
                                     New SqlClient.SqlParameter("@SearchKeyword", txtStockKeyword.Text))

            lvStock.BeginUpdate()
            lvStock.Items.Clear()
            ' Check boxes are switched off on every refresh of this list.
            lvStock.CheckBoxes = False

            ' The counts and price sums for incoming and outgoing rows start at zero on each
            ' refresh, and the sums are kept in Long.
            Dim intStockInCount As Integer = 0, lngStockInPriceSum As Long = 0,
                intStockOutCount As Integer = 0, lngStockOutPriceSum As Long = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100 '단위 작업량당 증가되는 퍼센트
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    With lvStock.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        ' A true StockDiv marks an incoming row and a false one an outgoing row.
                        ' Each row adds to exactly one of the two count and sum pairs.
                        If CBool(dr("StockDiv")) Then
                            .Text = "입고" : .ForeColor = Color.DodgerBlue
                            ' Each row's PriceSum is added in full, and the total is divided by
                            ' 1000 only when shown. For example, two rows of 1,400 give 2,800,
                            ' shown as 3. The status totals are rounded thousands.
                            intStockInCount += 1 : lngStockInPriceSum += dr("PriceSum")
                        Else
                            .Text = "출고" : .ForeColor = Color.OrangeRed
                            intStockOutCount += 1 : lngStockOutPriceSum += dr("PriceSum")
                        End If
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("StockDate").ToString))
                        .SubItems.Add(dr("AgentTitle").ToString)
                        .SubItems.Add(dr("ProductName").ToString)
                        .SubItems.Add(dr("StdName").ToString)
                        .SubItems.Add(dr("UnitName").ToString)
                        .SubItems.Add(dr("BrandName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("StockResult").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("CurrentStockCount").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PriceOne").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PriceSum").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PriceVat").ToString))
                        ' Because UseItemStyleForSubItems is False, each flag column keeps its own
                        ' colour: a green circle when paid, a red cross when not.
                        If CBool(dr("PayTF")) Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        ' Cash, card and bank-transfer methods get fixed colours. Any other text,
                        ' including an empty value, is shown as it is in violet.
                        Select Case dr("PayMethod").ToString
                            Case "현금" : .SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                            Case "카드" : .SubItems.Add("카드").ForeColor = Color.OrangeRed
                            Case "무통장" : .SubItems.Add("무통장").ForeColor = Color.DodgerBlue
                            Case Else : .SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet
                        End Select
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("PayDate").ToString))
                        ' CashTF, TaxTF and StateTF each show the same issued label in green when
                        ' set, and a red cross otherwise.
                        If CBool(dr("CashTF")) Then
                            .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        If CBool(dr("TaxTF")) Then
                            .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        If CBool(dr("StateTF")) Then
                            .SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(dr("EtcMemo").ToString)
                    End With
                Next
            End If

            stStock.fnClear()
            stStock.fnSetText1("검색 " & dt.Rows.Count & "건")
            stStock.fnSetText2("입고 " & RcUserLib.fnFormatComma(intStockInCount) & "건")
            ' CLng rounds a half to the nearest even number, so a sum of 2,500 is shown as 2 and
            ' 3,500 as 4 thousand.
            stStock.fnSetText3("합계 " & RcUserLib.fnFormatComma(CLng(lngStockInPriceSum / 1000)) & "천원")
            stStock.fnSetText4("출고 " & RcUserLib.fnFormatComma(intStockOutCount) & "건")
            stStock.fnSetText5("합계 " & RcUserLib.fnFormatComma(CLng(lngStockOutPriceSum / 1000)) & "천원")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStock.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '기타 항목 일괄수정 리스트
    Private Sub update_modify_all()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The bulk-edit list is narrowed by the values read from the product group, agent,
            ' standard and brand combos, plus the keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_STOCK_SELECT_LIST",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlClient.SqlParameter("@ProductGroupKey", RcCode.fnGetComboValue(cboModifyAllProductGroup)),
                                     New SqlClient.SqlParameter("@AgentKey", RcCode.fnGetComboValue(cboModifyAllAgent)),
                                     New SqlClient.SqlParameter("@StdKey", RcCode.fnGetComboValue(cboModifyAllStd)),
                                     New SqlClient.SqlParameter("@BrandKey", RcCode.fnGetComboValue(cboModifyAllBrand)),
                                     New SqlClient.SqlParameter("@SearchKeyword", txtModifyAllKeyword.Text))

            lvModifyAll.BeginUpdate()
            lvModifyAll.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100 '단위 작업량당 증가되는 퍼센트
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    With lvModifyAll.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("GroupName")
                        .SubItems.Add(dr("AgentTitle").ToString)
                        .SubItems.Add(dr("ProductCode").ToString)
                        .SubItems.Add(dr("ProductName").ToString)
                        .SubItems.Add(dr("StdName").ToString)
                        .SubItems.Add(dr("UnitName").ToString)
                        .SubItems.Add(dr("BrandName").ToString)

                        '재고수량, 안전재고
                        If dr("StockCount") <= 0 Then
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString)).ForeColor = Color.OrangeRed

                        ElseIf dr("StockCount") < dr("StableCount") Then
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString)).ForeColor = Color.Orange

                        ElseIf dr("StockCount") >= dr("StableCount") Then
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString)).ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("StockCount").ToString))
                        End If
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("StableCount").ToString))

                        .SubItems.Add(RcUserLib.fnFormatComma(dr("ProductPriceIn").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("ProductPrice").ToString))
                        ' TaxFreeTF picks one of the two tax labels, green when set and orange-red
                        ' when not.
                        If CBool(dr("TaxFreeTF")) Then
                            .SubItems.Add("과세").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("면세").ForeColor = Color.OrangeRed
                        End If
                        ' Both states are drawn in green, so only the filled or hollow circle
                        ' tells AutoStockOutTF apart.
                        If CBool(dr("AutoStockOutTF")) Then
                            .SubItems.Add("●").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        End If

                        ' Reselects the product held in intProductKey so the bulk-edit list keeps
                        ' the earlier choice after a refresh.
                        If intProductKey = CInt(dr("ProductKey")) Then .Selected = True
                    End With
                Next
            End If

            stModifyAll.fnClear()
            stModifyAll.fnSetText1("품목 " & dt.Rows.Count & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvModifyAll.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '검색어 입력
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        ' Pressing Enter in the keyword box and clicking the search button both run the same
        ' update_list refresh.
        update_list()
    End Sub
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_list()
    End Sub


    '상품 그룹 선택
    Private Sub lvProductGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProductGroup.SelectedIndexChanged
        ' With no selection, intGroupKey becomes 0, which the group handlers treat as nothing
        ' chosen. The product list is not reloaded in this case.
        If lvProductGroup.SelectedItems.Count = 0 Then
            intGroupKey = 0

        Else
            Try
                ' The group key is the first code of the RcCode stored in the item's Tag.
                intGroupKey = RcCode.fnCtype(lvProductGroup.SelectedItems(0).Tag).fnCode(0)

                ' Group key -1 disables all four product-order buttons and any other key enables
                ' them. update_product then reloads the products for the new key.
                If intGroupKey = -1 Then
                    btnProductOrderTop.Enabled = False
                    btnProductOrderUp.Enabled = False
                    btnProductOrderDown.Enabled = False
                    btnProductOrderBottom.Enabled = False

                Else
                    btnProductOrderTop.Enabled = True
                    btnProductOrderUp.Enabled = True
                    btnProductOrderDown.Enabled = True
                    btnProductOrderBottom.Enabled = True
                End If
                update_product()

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub


    '상품 그룹 - 등록
    Private Sub btnProductGroupAdd_Click(sender As Object, e As EventArgs) Handles btnProductGroupAdd.Click
        Try
            ' The group list is reloaded only when the dialog returns OK, so a cancel leaves it as
            ' it was.
            With New frmProductGroupAdd
                If .ShowDialog = DialogResult.OK Then
                    update_product_group()
                End If
            End With
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    '상품 그룹 - 수정
    Private Sub btnProductGroupModify_Click(sender As Object, e As EventArgs) Handles btnProductGroupModify.Click
        sbProductGroupModify()
    End Sub
    Private Sub lvProductGroup_DoubleClick(sender As Object, e As EventArgs) Handles lvProductGroup.DoubleClick
        sbProductGroupModify()
    End Sub
    Private Sub sbProductGroupModify()
        ' Keys 0 and -1 are refused for editing. Only a real group key is passed to the dialog.
        If lvProductGroup.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 상품 그룹을 먼저 선택하여 주세요.", vbExclamation)

        ElseIf intGroupKey = 0 Or intGroupKey = -1 Then
            FUNC_MSGBOX.ShowMsg("수정할 수 없는 상품 그룹입니다.", vbExclamation)

        Else
            Try
                With New frmProductGroupAdd(intGroupKey)
                    If .ShowDialog = DialogResult.OK Then
                        update_product_group()
                    End If
                End With
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub


    '상품 그룹 - 삭제
    Private Sub btnProductGroupRemove_Click(sender As Object, e As EventArgs) Handles btnProductGroupRemove.Click
        ' A delete needs both a selected item and a non-zero group key.
        If intGroupKey = 0 Or lvProductGroup.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상품 그룹을 먼저 선택하여 주세요.", vbExclamation)

        ElseIf FUNC_MSGBOX.ShowMsg("선택한 그룹을 삭제하시겠습니까?" & vbCrLf &
                                    "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) <> DialogResult.No Then

            Try
                Me.Cursor = Cursors.WaitCursor

                Dim intReturn As Integer

                ' The procedure's scalar result decides the outcome: above zero counts as deleted,
                ' and anything else shows the general error message.
                intReturn = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_DELETE",
                                                       New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                       New SqlClient.SqlParameter("@GroupKey", intGroupKey))
                If intReturn > 0 Then
                    ' intGroupKey is cleared before the reload so later handlers do not act on the
                    ' deleted key.
                    intGroupKey = 0
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 상품 그룹 삭제", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("선택한 그룹이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_product_group()

                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. " &
                                        "같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub


    '상품 그룹 - 순서 변경
    Private Sub btnProductGroupOrderUp_Click(sender As Object, e As EventArgs) Handles btnProductGroupOrderUp.Click
        If intGroupKey = 0 Or lvProductGroup.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 그룹을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If
        Try
            Dim intWorkKey As Integer = 0

            '바로 위 항목이 있을 경우
            If lvProductGroup.SelectedItems(0).Index > 0 Then
                ' The neighbour's key is read from its Tag in the same way as the selected group's
                ' key.
                intWorkKey = RcCode.fnCtype(lvProductGroup.Items(lvProductGroup.SelectedItems(0).Index - 1).Tag).fnCode(0)

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intGroupKey),
                                           New SqlClient.SqlParameter("@Key2", intWorkKey))
                update_product_group()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnProductGroupOrderDown_Click(sender As Object, e As EventArgs) Handles btnProductGroupOrderDown.Click
        If intGroupKey = 0 Or lvProductGroup.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 그룹을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If
        Try
            Dim intWorkKey As Integer = 0

            '바로 아래 항목이 있을 경우
            If lvProductGroup.SelectedItems(0).Index < lvProductGroup.Items.Count - 1 Then
                intWorkKey = RcCode.fnCtype(lvProductGroup.Items(lvProductGroup.SelectedItems(0).Index + 1).Tag).fnCode(0)

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_UPDATE_SWAP",
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intGroupKey),
                                           New SqlClient.SqlParameter("@Key2", intWorkKey))
                update_product_group()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    '상품 선택(옵션 표시)
    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        '선택한 상품 코드
        intProductKey = lvProduct.fnSelectKey("ProductKey")
        ' A product type of 99 marks a set product, and its contents come from update_product_set.
        ' Every other type loads options through update_product_option. sbSubjectModify uses the
        ' same test.
        intProductType = lvProduct.fnSelectKey("ProductType")

        If intProductType <> 99 Then
            update_product_option()
        Else
            update_product_set()
        End If
    End Sub


    Private Sub btnProductDetail_Click(sender As Object, e As EventArgs) Handles btnProductDetail.Click
        ' The detail button only hands off to sbProductStockProductDetail.
        sbProductStockProductDetail()
    End Sub


    '상품 정보 - 단품 추가
    Private Sub btnSubjectAdd_Click(sender As Object, e As EventArgs) Handles btnProductAdd.Click
        Try
            ' A key of 0 opens the dialog for a new single product, and the product list is
            ' reloaded only on OK.
            With New frmProductAdd(0)
                If .ShowDialog = DialogResult.OK Then
                    update_product()
                End If
            End With
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    '상품 정보 - 세트 추가
    Private Sub btnProductAddSet_Click(sender As Object, e As EventArgs) Handles btnProductAddSet.Click
        Try
            ' A key of 0 opens the set dialog for a new set product, and the product list is
            ' reloaded only on OK.
            With New frmProductAddSet(0)
                If .ShowDialog = DialogResult.OK Then
                    update_product()
                End If
            End With
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    '상품 정보 - 수정
    Private Sub btnSubjectModify_Click(sender As Object, e As EventArgs) Handles btnProductModify.Click
        sbSubjectModify()
    End Sub
    Private Sub lvSubject_DoubleClick(sender As Object, e As EventArgs) Handles lvProduct.DoubleClick
        sbSubjectModify()
    End Sub
    Private Sub sbSubjectModify()
        ' Editing needs both a non-zero intProductKey and a selected row, or it stops with a
        ' message.
        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 상품을 먼저 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Try
            ' Type 99 opens the set dialog and any other type opens the single-product dialog,
            ' each with the selected key. The list is reloaded only on OK.
            If intProductType <> 99 Then
                With New frmProductAdd(intProductKey)
                    If .ShowDialog = DialogResult.OK Then
                        update_product()
                    End If
                End With
            Else
                With New frmProductAddSet(intProductKey)
                    If .ShowDialog = DialogResult.OK Then
                        update_product()
                    End If
                End With
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
