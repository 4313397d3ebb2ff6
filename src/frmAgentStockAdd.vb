' Records stock-in or stock-out transactions of products for one agent, with optional payment
' details. The constructor stores the agent key, Load fills the payment combos and the agent's
' contact fields, and rows reach the product list in two ways: from the product dialog, or from
' barcode scans that add a row or raise the quantity on a matching one. Each row's Tag holds an
' RcCode whose fnCode slots carry, from 0, product key, tax flag, stock count, quantity, unit
' price, net sum, VAT and memo. sbCalSumPrice totals slots 5 and 6 after every change. Saving
' sends one insert call per row, then logs and reports how many rows were saved and how many
' failed.
Imports RiverControl

Public Class frmAgentStockAdd
    Private intAgentKey As Integer = 0

    ''' <summary>
    ''' Set to True only at the end of Load, after the combos and agent fields have been filled.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New(ByVal AgentKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intAgentKey = AgentKey

    End Sub

    ''' <summary>
    ''' Fills the payment combos first and then the agent fields. update_agent reports its own
    ''' errors instead of throwing, so the flag below is raised even when the agent lookup fails.
    ''' </summary>
    Private Sub frmAgentStockAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '추가 결제 수단
        FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "")
        FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        '거래처 정보
        update_agent()
        FORM_LOAD_COMPLETE_TF = True
    End Sub

#Region "COMMON"

    ''' <summary>
    ''' Loads the agent's details for the logged-in user and copies them into the info boxes. Every
    ''' returned row is written into the same boxes, so with several rows the last one wins; with
    ''' none, the boxes keep their previous text.
    ''' </summary>
    Private Sub update_agent()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AgentKey", intAgentKey))

            If dt.Rows.Count > 0 Then

                For Each rs As DataRow In dt.Rows

                    txtAgentTitle.Text = rs("AgentTitle").ToString
                    txtAgentUserName.Text = rs("AgentUserName").ToString
                    ' Phone, mobile and fax go through the same formatter; the other fields are
                    ' shown as stored.
                    txtAgentTel.Text = RcUserLib.fnFormatPhoneNumber(rs("AgentTel").ToString)
                    txtAgentMobile.Text = RcUserLib.fnFormatPhoneNumber(rs("AgentMobile").ToString)
                    txtAgentFax.Text = RcUserLib.fnFormatPhoneNumber(rs("AgentFax").ToString)
                    txteSeroEmail.Text = rs("eSeroEmail").ToString
                    txtBusinessNum.Text = rs("BusinessNum").ToString
                    ' Name, number and owner are joined with single spaces and trimmed, so missing
                    ' parts at either end leave no stray space, while a missing middle part still
                    ' leaves a double space.
                    txtBankInfo.Text = (rs("BankName").ToString _
                                        & " " & rs("BankNumber").ToString _
                                        & " " & rs("BankOwner").ToString).Trim

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Handler for the barcode dialog's scan event. It looks up the scanned product key and, for
    ''' each returned row, either raises the quantity by one on the first list row with the same key
    ''' or appends a new row with quantity 1. Totals are recalculated once after all rows.
    ''' </summary>
    Private Sub update_product_barcode(intSearchProductKey As Integer)

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The lookup is scoped to the logged-in user as well as the product key; an empty
            ' result adds nothing and leaves the totals untouched.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_DETAIL",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ProductKey", intSearchProductKey))

            If dt.Rows.Count > 0 Then
                '상품 
                For Each row As DataRow In dt.Rows
                    ' Errors are caught per row, so one bad row is reported and the loop moves on
                    ' to the next.
                    Try
                        Dim intProductKey As Integer = 0
                        Dim strProductCode As String = ""
                        Dim strProductTitle As String = ""
                        Dim strProductStd As String = ""
                        Dim strProductUnit As String = ""
                        Dim strProductBrand As String = ""
                        Dim intStockCount As Integer = 0
                        Dim intProductCount As Integer = 0
                        Dim intPriceOne As Integer = 0
                        Dim lngPriceSum As Long = 0
                        Dim lngPriceVat As Long = 0
                        Dim boolTaxFree As Boolean = False
                        Dim blIsDuplicate As Boolean = False

                        ' Columns are assigned straight from the row with implicit conversion, so
                        ' a DBNull in any of them throws and sends this row to the inner Catch.
                        intProductKey = row("ProductKey")                   '내부관리키     
                        strProductCode = row("ProductCode")                 '상품코드
                        strProductTitle = row("ProductName")                '상품명         
                        strProductStd = row("StdName")                      '규격
                        strProductUnit = row("UnitName")                    '단위     
                        strProductBrand = row("BrandName")                  '브랜드
                        intStockCount = row("StockCount")                   '재고량
                        boolTaxFree = row("TaxFreeTF")                      '면세여부 

                        '단가 설정 (입/출 구분에 따라)
                        If rsStockDiv.Checked Then
                            ' With the stock-in option checked the purchase price is used,
                            ' otherwise the regular price; the option is locked once rows exist,
                            ' so all scanned rows are priced the same way.
                            intPriceOne = row("ProductPriceIn")             '입고 가격
                        Else
                            intPriceOne = row("ProductPrice")               '단가
                        End If

                        '중복 여부 체크
                        For Each item As ListViewItem In lvProductStock.Items

                            ' Only the first row with this key is updated.
                            ' sbProductAdd does not merge rows, so one product can appear more
                            ' than once.
                            If intProductKey = CInt(RcCode.fnCtype(item.Tag).fnCode(0)) Then

                                ' On a match, the tax flag and unit price come from the existing
                                ' row, not from the lookup just read, so a price changed in the
                                ' database since the row was added is not picked up.
                                blIsDuplicate = True

                                '면세율 
                                boolTaxFree = CBool(RcCode.fnCtype(item.Tag).fnCode(1))

                                '거래 수량 증가
                                intProductCount = CInt(RcCode.fnCtype(item.Tag).fnCode(3) + 1)

                                '거래 단가
                                intPriceOne = CInt(RcCode.fnCtype(item.Tag).fnCode(4))

                                '거래 합계
                                lngPriceSum = intPriceOne * intProductCount
                                ' When the flag is true, the gross includes VAT and one eleventh
                                ' of it is split out as VAT, the rest kept as the net. For example,
                                ' 11,000 × 2 = 22,000 gives VAT 2,000 and net 20,000. Dividing by
                                ' 11 gives a Double, which is rounded on assignment to the Long
                                ' (1,000 gives VAT 91). The product is computed in Integer, so a
                                ' total above 2,147,483,647 throws before the row changes.
                                If boolTaxFree Then
                                    lngPriceVat = lngPriceSum / 11
                                    lngPriceSum = lngPriceSum - lngPriceVat
                                Else
                                    lngPriceVat = 0
                                End If

                                ' Both the Tag slots and the visible cells are updated;
                                ' sbCalSumPrice and the save read only the Tag, and the cells are
                                ' for display.
                                RcCode.fnCtype(item.Tag).fnCode(3) = intProductCount               '거래 수량
                                RcCode.fnCtype(item.Tag).fnCode(4) = intPriceOne                   '상품 단가
                                RcCode.fnCtype(item.Tag).fnCode(5) = lngPriceSum                   '거래 합계
                                RcCode.fnCtype(item.Tag).fnCode(6) = lngPriceVat                   '부가세

                                item.SubItems(chCount.Index).Text = intProductCount.ToString '거래 수량
                                item.SubItems(chPriceOne.Index).Text = RcUserLib.fnFormatComma(intPriceOne) '단가
                                item.SubItems(chPriceSum.Index).Text = RcUserLib.fnFormatComma(lngPriceSum) '거래 총액
                                item.SubItems(chPriceVat.Index).Text = RcUserLib.fnFormatComma(lngPriceVat)   '부가세

                                Exit For
                            End If

                        Next

                        '중복 아님 새로 추가 
                        If blIsDuplicate = False Then

                            '거래 합계 (1개)
                            lngPriceSum = intPriceOne
                            ' A new row holds one unit, so the gross equals the unit price; with
                            ' the flag set, 11,000 splits into VAT 1,000 and net 10,000. Without
                            ' the flag the VAT keeps its initial 0.
                            If boolTaxFree Then
                                lngPriceVat = lngPriceSum / 11
                                lngPriceSum = lngPriceSum - lngPriceVat
                            End If

                            Dim NewItem As ListViewItem = lvProductStock.Items.Add("", 0)
                            NewItem.UseItemStyleForSubItems = False
                            ' Slots are filled in the order read back elsewhere: key, tax flag,
                            ' stock count, quantity 1, unit price, net sum, VAT and an empty memo.
                            ' The title passed first is not read through fnCode anywhere in this
                            ' form.
                            NewItem.Tag = New RcCode(strProductTitle, intProductKey,
                                                     boolTaxFree,
                                                     intStockCount,
                                                     1,
                                                     intPriceOne,
                                                     lngPriceSum,
                                                     lngPriceVat,
                                                     "")

                            '등록 갯수
                            NewItem.Text = strProductCode
                            NewItem.SubItems.Add(strProductTitle)
                            NewItem.SubItems.Add(strProductStd)
                            NewItem.SubItems.Add(strProductUnit)
                            NewItem.SubItems.Add(strProductBrand)
                            ' The stock cell shows the count at lookup time; the same count in
                            ' slot 2 is the base for the stock result computed on save.
                            NewItem.SubItems.Add(RcUserLib.fnFormatComma(intStockCount))
                            NewItem.SubItems.Add("1")
                            NewItem.SubItems.Add(RcUserLib.fnFormatComma(intPriceOne))
                            NewItem.SubItems.Add(RcUserLib.fnFormatComma(lngPriceSum))
                            NewItem.SubItems.Add(RcUserLib.fnFormatComma(lngPriceVat))

                            NewItem = Nothing

                        End If

                    Catch ex As Exception
                        FUNC_COMMON.fnErrorReport(Me.Text, ex)
                    End Try
                Next

                '합계 계산
                sbCalSumPrice()

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT_DETAIL")
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "FORM VALID CHECK"
    ''' <summary>
    ''' Disables the main panel and both buttons so the list and OK cannot be used again while the
    ''' save runs, then returns True; btnOk_Click's Finally turns them back on.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        '사전 환경 체크
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        Return True
    End Function
#End Region

#Region "SAVE"
    ''' <summary>
    ''' Saves every list row as its own stock transaction for this agent, with the same payment
    ''' settings and dates for all rows. Both dates take year, month and day from one picker and
    ''' hour and minute from a second one, with seconds set to zero. DialogResult becomes OK when at
    ''' least one row was saved, which closes the form if it was opened with ShowDialog.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strPayBank As String = ""
            ' Installment count defaults to 1 and is replaced only for card payments.
            Dim intCreditInstall As Integer = 1
            Dim intStockResult As Integer = 0

            ' For bank transfer, the bank is read from slot 2 of the selected bank item, and only
            ' when the combo has a value. For card, the card company's display text is sent
            ' instead. Any other method sends an empty bank.
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                '결제 수단
                If RcCode.fnGetComboValue(cboBank).Length > 0 Then
                    strPayBank = CStr(RcCode.fnCtype(cboBank.SelectedItem).fnCode(2))
                End If
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                '결제 카드사 (우리,신한,국민...)
                strPayBank = RcCode.fnGetComboTextValue(cboBank)
                '할부갯수
                intCreditInstall = cboCreditInstall.fnGetSelectedKey
            Else
                strPayBank = ""
            End If 'PayMedhod-CardInstall End

            '거래 일자 조합
            Dim strStockDate As New Date(dtpStockDate.Value.Year,
                                       dtpStockDate.Value.Month,
                                       dtpStockDate.Value.Day,
                                       dtpStockTime.Value.Hour,
                                       dtpStockTime.Value.Minute, 0)

            '결제 일자 조합
            Dim strPayDate As New Date(dtpPayDate.Value.Year,
                                       dtpPayDate.Value.Month,
                                       dtpPayDate.Value.Day,
                                       dtpPayTime.Value.Hour,
                                       dtpPayTime.Value.Minute, 0)

            Dim intProductKey As Integer = 0
            Dim intStockCount As Integer = 0
            Dim lngPriceOne As Long = 0
            Dim lngPriceSum As Long = 0
            Dim lngPriceVat As Long = 0
            Dim EtcMemo As String = ""

            Dim intCompleteCount As Integer = 0
            Dim intFalseCount As Integer = 0

            ' Each row's values are read back from its Tag, not from the visible cells.
            For Each item As ListViewItem In lvProductStock.Items
                Dim CodeCtrl As RiverControl.RcCode = RcCode.fnCtype(item.Tag)

                intProductKey = CInt(CodeCtrl.fnCode(0))
                intStockCount = CInt(CodeCtrl.fnCode(3))

                ' The resulting stock is computed from the count stored when the row was added,
                ' not re-read now. With a stored stock of 10 and quantity 3, stock-in sends 13 and
                ' stock-out sends 7; a stock-out above the stock sends a negative result as is.
                If rsStockDiv.Checked Then
                    '입고 처리
                    intStockResult = CInt(CodeCtrl.fnCode(2) + intStockCount)
                Else
                    '출고 처리
                    intStockResult = CInt(CodeCtrl.fnCode(2) - intStockCount)
                End If

                ' Slot 7 holds the memo; rows added by barcode scan carry an empty string there.
                lngPriceOne = CLng(CodeCtrl.fnCode(4))
                lngPriceSum = CLng(CodeCtrl.fnCode(5))
                lngPriceVat = CLng(CodeCtrl.fnCode(6))
                EtcMemo = CStr(CodeCtrl.fnCode(7))

                ' Each row is a separate call. Rows saved before an exception stay saved, and the
                ' loop stops there. @PriceSum gets net plus VAT, so 20,000 + 2,000 sends 22,000. A
                ' scalar of 0 or less counts as a failed row.
                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_INSERT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@StockKey", 0),
                                                New SqlClient.SqlParameter("@StockDiv", rsStockDiv.Checked), '입출 구분
                                                New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                                New SqlClient.SqlParameter("@AgentKey", intAgentKey),
                                                New SqlClient.SqlParameter("@StockCount", intStockCount),
                                                New SqlClient.SqlParameter("@StockResult", intStockResult),
                                                New SqlClient.SqlParameter("@PriceOne", lngPriceOne),
                                                New SqlClient.SqlParameter("@PriceSum", lngPriceSum + lngPriceVat),
                                                New SqlClient.SqlParameter("@PriceVat", lngPriceVat),
                                                New SqlClient.SqlParameter("@StockDate", strStockDate),
                                                New SqlClient.SqlParameter("@PayTF", chkPayTF.Checked),
                                                New SqlClient.SqlParameter("@PayMethod", cboPayMethod.Text),
                                                New SqlClient.SqlParameter("@PayBank", strPayBank),
                                                New SqlClient.SqlParameter("@CreditInstall", intCreditInstall),
                                                New SqlClient.SqlParameter("@PayDate", strPayDate),
                                                New SqlClient.SqlParameter("@EtcMemo", EtcMemo),
                                                New SqlClient.SqlParameter("@CashTF", chkCashTF.Checked),
                                                New SqlClient.SqlParameter("@TaxTF", chkTaxTF.Checked),
                                                New SqlClient.SqlParameter("@StateTF", chkStateTF.Checked)
                                                )) > 0 Then
                    intCompleteCount += 1
                Else
                    intFalseCount += 1
                End If

                CodeCtrl = Nothing
            Next

            '완료 수량이 있을때 
            If intCompleteCount > 0 Then
                '출고/입고 
                If rsStockDiv.Checked Then
                    ' Log text and message depend on the direction; the log entry records only how
                    ' many rows were saved.
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "거래처 입고 등록(" & intCompleteCount & "건)", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg(intCompleteCount & "건의 품목 거래 입고가 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "거래처 출고 등록(" & intCompleteCount & "건)", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg(intCompleteCount & "건의 품목 거래 출고가 완료되었습니다.", MsgBoxStyle.Information)
                End If

                '공동 확인 버튼 클리어 
                Me.DialogResult = DialogResult.OK
            End If

            '실패 수량이 있을때
            If intFalseCount > 0 Then
                ' Shown in addition to the success message when some rows saved and others did
                ' not.
                FUNC_MSGBOX.ShowMsg(intFalseCount & "건의 거래 오류가 발생하였습니다. 거래 내용을 확인하시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            ' An exception mid-loop skips both messages and the DialogResult, even when earlier
            ' rows were already saved.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Re-enables what fnFormValidCheck disabled, whatever the outcome.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub
#End Region

#Region "BARCODE - BUTTON CLICK"

    ''' <summary>
    ''' Opens the barcode search dialog and listens to its scan event while it is shown. Each scan
    ''' passes a product key to update_product_barcode, so rows are added while the modal dialog
    ''' stays open.
    ''' </summary>
    Private Sub btnBarCode_Click(sender As Object, e As EventArgs) Handles btnBarCode.Click
        Try
            Using frmSearch As New frmProductSearchBarcode
                AddHandler frmSearch.BardCodeScanned, AddressOf update_product_barcode
                frmSearch.ShowDialog()
                ' The handler is detached before the Using block disposes the dialog.
                RemoveHandler frmSearch.BardCodeScanned, AddressOf update_product_barcode
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "sbCallBardCode")
        End Try
    End Sub

#End Region

#Region "ADD PRODUCT - BUTTON CLICK"

    Private Sub btnProductAdd_Click(sender As Object, e As EventArgs) Handles btnProductAdd.Click
        sbProductAdd()
    End Sub

    ''' <summary>
    ''' Opens the product add dialog with the current direction. On OK or Yes, it appends one row
    ''' built from the dialog's values, with sum and VAT as the dialog computed them.
    ''' </summary>
    Private Sub sbProductAdd()
        Try
            Using frmSearch As New frmAgentStockProductAdd(rsStockDiv.Checked)
            Dim blSearchDoalog As DialogResult = frmSearch.ShowDialog()

            If blSearchDoalog = DialogResult.Yes Or blSearchDoalog = DialogResult.OK Then
                '추가

                Dim NewItem As ListViewItem = lvProductStock.Items.Add("", 0)
                NewItem.UseItemStyleForSubItems = False
                ' Slot order matches the rows built by update_product_barcode, so totals and save
                ' read both kinds of row alike; here quantity, prices and memo come from the
                ' dialog.
                NewItem.Tag = New RcCode(frmSearch.fnGetProductTitle, frmSearch.fnGetProductKey,
                                         frmSearch.fnGetTaxFreeTF,
                                         frmSearch.fnGetStockCount, '재고 수
                                         frmSearch.fnGetProductCount, '결제 수량
                                         frmSearch.fnGetPriceOne,
                                         frmSearch.fnGetPriceSum,
                                         frmSearch.fnGetPriceVat,
                                         frmSearch.fnGetEtcMemo)

                '등록 갯수
                NewItem.Text = frmSearch.fnGetProductCode
                NewItem.SubItems.Add(frmSearch.fnGetProductTitle)
                NewItem.SubItems.Add(frmSearch.fnGetProductStd)
                NewItem.SubItems.Add(frmSearch.fnGetProductUnit)
                NewItem.SubItems.Add(frmSearch.fnGetProductBrand)
                NewItem.SubItems.Add(RcUserLib.fnFormatComma(frmSearch.fnGetStockCount))
                NewItem.SubItems.Add(RcUserLib.fnFormatComma(frmSearch.fnGetProductCount))
                NewItem.SubItems.Add(RcUserLib.fnFormatComma(frmSearch.fnGetPriceOne))
                NewItem.SubItems.Add(RcUserLib.fnFormatComma(frmSearch.fnGetPriceSum))
                NewItem.SubItems.Add(RcUserLib.fnFormatComma(frmSearch.fnGetPriceVat))

                '포인터 중지
                NewItem = Nothing

                '합계 계산
                sbCalSumPrice()

                ' Yes asks for another product. The next dialog opens from inside this call while
                ' the current dialog is still inside its Using block, so the chain nests one call
                ' per product, and those dialogs are disposed as it unwinds.
                If blSearchDoalog = DialogResult.Yes Then '연속 추가
                    sbProductAdd()
                End If

            End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected row is removed, then totals are recalculated; removing the last row
    ''' unlocks the direction option.
    ''' </summary>
    Private Sub btnProductDelete_Click(sender As Object, e As EventArgs) Handles btnProductDelete.Click

        If lvProductStock.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상품을 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                lvProductStock.SelectedItems(0).Remove()

                '합계 계산
                sbCalSumPrice()

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

#End Region

#Region "제어 행위들"

    ''' <summary>
    ''' Clears and refills the bank combo to match the payment method, with banks for bank transfer
    ''' and card companies for card, each given a prompt text. Installments are enabled only for
    ''' card. Other methods disable both combos and leave their items as they were.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        ' Skips the event while the method combo holds no items.
        If cboPayMethod.Items.Count = 0 Then Exit Sub

        Try
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                cboBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                cboBank.Items.Clear()
                FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = True
            Else
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Enables the payment controls only when the paid box is checked; the bank combo also needs
    ''' bank transfer or card as the method. The installment combo is left to the payment method
    ''' handler.
    ''' </summary>
    Private Sub chkPayTF_CheckedChanged() Handles chkPayTF.CheckedChanged
        cboPayMethod.Enabled = chkPayTF.Checked
        cboBank.Enabled = chkPayTF.Checked And
            (RcCode.fnGetComboValue(cboPayMethod) = "무통장" Or
            RcCode.fnGetComboValue(cboPayMethod) = "카드")
        dtpPayDate.Enabled = chkPayTF.Checked
        dtpPayTime.Enabled = chkPayTF.Checked
    End Sub

    ''' <summary>
    ''' Totals slots 5 and 6 over all rows and shows them. The shown sum is the net amount, since
    ''' tax-flagged rows store gross minus VAT. Called after every add, scan batch and delete.
    ''' </summary>
    Private Sub sbCalSumPrice()
        Try
            Dim lngPriceSum As Long = 0 '금액 합계
            Dim lngPriceVat As Long = 0 '부가세 합계

            For Each item As ListViewItem In Me.lvProductStock.Items
                Dim CodeCtrl As RcCode = RcCode.fnCtype(item.Tag)
                lngPriceSum += CLng(CodeCtrl.fnCode(5)) '가격
                lngPriceVat += CLng(CodeCtrl.fnCode(6)) '부가세
                CodeCtrl = Nothing
            Next

            txtPriceSum.SetMoneyValue = CStr(lngPriceSum)
            txtPriceVat.SetMoneyValue = CStr(lngPriceVat)

            ' The direction option is locked while any row exists. Scanned rows were priced by the
            ' direction at the time they were added, and the save applies the current direction to
            ' every row.
            If Me.lvProductStock.Items.Count = 0 Then
                rsStockDiv.Enabled = True
            Else
                rsStockDiv.Enabled = False
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

End Class
