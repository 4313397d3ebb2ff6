' Records a new stock transaction for one product, either incoming or outgoing, or edits an
' existing one, using stored procedures to load and save. The constructor sets the product and
' transaction keys. Load fills the combos, reads the product, and for an edit also reads the saved
' transaction. Every input handler runs sbCalSumPrice, which does nothing until
' FORM_LOAD_COMPLETE_TF is set, so the form's own loading does not trigger partial calculations.
' btnOk_Click validates the input, works out the remaining stock and payment details, saves
' through CS_ACCOUNT_STOCK_INSERT, and closes with DialogResult.OK when the save succeeds.
Imports RiverControl

Public Class frmProductStockAdd

    '품목 거래 등록

    Private intProductKey As Integer = 0
    ''' <summary>
    ''' Zero means a new transaction and any positive value means editing that saved transaction.
    ''' This value decides which branch runs in update_product, sbCalSumPrice and btnOk_Click.
    ''' </summary>
    Private intStockKey As Integer = 0
    ''' <summary>
    ''' Becomes the initial checked state of rsStockDiv in Load, where True means incoming, so the
    ''' caller chooses the direction for a new entry.
    ''' </summary>
    Private blnSeedStockDiv As Boolean = True
    ''' <summary>
    ''' Purchase price and selling price. When manual price input is off, sbCalSumPrice takes the
    ''' one that matches the direction as the unit price.
    ''' </summary>
    Private intProductPriceIn As Integer = 0
    Private intProductPrice As Integer = 0
    ''' <summary>
    ''' Current stock and stable stock from the product record. sbCalSumPrice uses them to show and
    ''' colour the projected stock after the transaction.
    ''' </summary>
    Private intStockCount As Integer = 0
    Private intStableCount As Integer = 0

    ''' <summary>
    ''' Stays False until Load has filled the controls, so change events raised while the form is
    ''' being set up return from sbCalSumPrice without calculating.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' The optional argument defaults to incoming, and intStockKey stays 0, so the form opens in
    ''' new-entry mode.
    ''' </summary>
    Public Sub New(ProductKey As Integer, Optional SeedStockDiv As Boolean = True) '품목 거래 등록

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intProductKey = ProductKey
        blnSeedStockDiv = SeedStockDiv
    End Sub

    ''' <summary>
    ''' blnSeedStockDiv is left True here, so passing a StockKey of 0 opens a new incoming entry.
    ''' </summary>
    Public Sub New(ProductKey As Integer, Optional StockKey As Integer = 0) '품목 거래 수정

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intProductKey = ProductKey
        intStockKey = StockKey
    End Sub

    Private Sub frmProductStockAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' If this changes the check state, CheckedChanged runs update_combo early, and
        ' sbCalSumPrice returns at once because the load flag is still False.
        rsStockDiv.Checked = blnSeedStockDiv
        '기본값이 입고

        Call FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "")
        Call FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        ' The agent list has to be filled before update_product, because update_product selects
        ' the product's default agent by key in cboAgentDiv.
        Call update_combo()
        Call update_product() '품목 정보 가져오기

        ' The flag is set before the explicit calculation, so the first total is built from the
        ' product prices that were just loaded.
        FORM_LOAD_COMPLETE_TF = True '폼 로드 끝
        Call sbCalSumPrice() '해당 거래에 대한 가격 계산

        ' update_info replaces the direction, product key and prices with the saved values.
        ' update_product is then called again to show that product's details and current stock
        ' without touching the saved prices.
        If intStockKey > 0 Then
            '거래 수정이면 내역 출력

            Call update_info() '거래 정보 가져오기
            Call update_product() '품목 정보 가져오기

        End If

    End Sub

    Private Sub update_combo()

        Try
            Me.Cursor = Cursors.WaitCursor '대기 커서

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AgentType", Not rsStockDiv.Checked) '반대로
                                            )

            '거래처 선택
            cboAgentDiv.Items.Clear()
            ' The placeholder item has key "0", and the save sends this key as AgentKey when no
            ' agent is chosen.
            cboAgentDiv.Items.Add(New RiverControl.RcCode("거래처 선택", "0"))

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows
                    cboAgentDiv.Items.Add(New RiverControl.RcCode(dr("AgentTitle").ToString, dr("AgentKey").ToString))
                Next

            End If

            ' Selecting the placeholder after every reload clears any agent chosen for the
            ' previous direction.
            cboAgentDiv.SelectedIndex = 0

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default '기본 커서
        End Try

    End Sub

    Private Sub update_product()

        ' A product key of 0 skips loading entirely, which leaves the prices and stock counts at
        ' zero.
        If Not intProductKey = 0 Then
            Try
                Me.Cursor = Cursors.WaitCursor '대기 커서
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_DETAIL",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ProductKey", intProductKey)
                                                )

                If dt.Rows.Count > 0 Then
                    ' If the procedure returns several rows, each one overwrites the fields, so
                    ' the last row wins.
                    For Each dr As DataRow In dt.Rows

                        txtProductCode.Text = dr("ProductCode").ToString
                        txtProductName.Text = dr("ProductName").ToString '품목명
                        txtProductStd.Text = dr("StdName").ToString '품목규격
                        txtProductUnit.Text = dr("UnitName").ToString '단위
                        txtProductBrand.Text = dr("BrandName").ToString '브랜드

                        ' On an edit the unit prices come from the saved transaction in
                        ' update_info, so catalog prices must not replace them.
                        If intStockKey = 0 Then
                            intProductPriceIn = dr("ProductPriceIn") '매입가
                            intProductPrice = dr("ProductPrice") '판매가
                        End If
                        ' Stock and stable stock are refreshed on both new entries and edits, so
                        ' the projected-stock display always uses the current counts.
                        intStockCount = dr("StockCount") '재고
                        intStableCount = dr("StableCount") '안정재고

                        txtStockCount.Text = RcUserLib.fnFormatComma(intStockCount)
                        txtStableCount.Text = RcUserLib.fnFormatComma(intStableCount)

                        ' These text boxes always show catalog prices, even when the transaction
                        ' itself uses a different unit price.
                        txtProductPriceIn.Text = RcUserLib.fnFormatComma(dr("ProductPriceIn"))
                        txtProductPrice.Text = RcUserLib.fnFormatComma(dr("ProductPrice"))

                        If intStockKey = 0 Then
                            '거래 수정이 아니면
                            chkTaxFreeTF.Checked = dr("TaxFreeTF") '과세면세

                            ' An incoming entry preselects the product's agent and its purchase
                            ' price. An outgoing entry uses the selling price and leaves the agent
                            ' at the placeholder.
                            If rsStockDiv.Checked Then
                                cboAgentDiv.fnSetKey("") = CInt(dr("AgentKey")) '거래처
                                txtPriceOne.SetMoneyValue = intProductPriceIn '단가
                            Else
                                txtPriceOne.SetMoneyValue = intProductPrice '단가
                            End If
                        End If

                    Next
                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default '기본 커서
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Loads the saved transaction into the controls when editing. Setting several of these
    ''' controls raises their change handlers, which re-run update_combo or sbCalSumPrice partway
    ''' through.
    ''' </summary>
    Private Sub update_info()

        Try
            Me.Cursor = Cursors.WaitCursor '대기 커서

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_SELECT_DETAIL",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@StockKey", intStockKey)
                                            )

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    ' Setting the direction first lets CheckedChanged reload the matching agent
                    ' list before the saved agent key is selected two lines below.
                    rsStockDiv.Checked = dr("StockDiv") '입고일 경우 체크
                    rsStockDiv.Enabled = False '거래수정은 거래구분 변경 금지
                    cboAgentDiv.fnSetKey("") = dr("AgentKey")
                    ' Replacing the product key here is why Load calls update_product again after
                    ' this method.
                    intProductKey = dr("ProductKey") '거래 품목

                    '수량
                    txtProductCount.SetMoneyValue = dr("StockCount")
                    txtProductCount.Enabled = False '거래수정은 수량 변경 금지

                    ' The stored result is shown as it is. sbCalSumPrice only recomputes this box
                    ' for new entries, and btnOk_Click saves this text back for edits.
                    txtStockCountAfter.Text = dr("StockResult") '거래 후 재고

                    If rsStockDiv.Checked Then
                        ' The saved unit price goes into the field that sbCalSumPrice reads when
                        ' manual input is off, so any recalculation starts from the price that was
                        ' recorded.
                        intProductPriceIn = dr("PriceOne")
                    Else
                        intProductPrice = dr("PriceOne")
                    End If

                    '가격
                    txtPriceOne.SetMoneyValue = dr("PriceOne") '단가
                    ' PriceSum is stored with VAT included, so VAT is subtracted here to match the
                    ' pre-VAT figure that sbCalSumPrice shows. For example, a stored sum of 11,000
                    ' with 1,000 VAT displays as 10,000.
                    txtPriceSum.SetMoneyValue = dr("PriceSum") - dr("PriceVat") '합계금액
                    txtPriceVat.SetMoneyValue = dr("PriceVat") '부가세
                    ' Checked means VAT applies, the same meaning sbCalSumPrice uses. Because this
                    ' is set after the sum and VAT, a change of state here makes sbCalSumPrice
                    ' recompute both from unit price times quantity.
                    If CLng(dr("PriceVat")) > 0 Then
                        chkTaxFreeTF.Checked = True '부가세 있으면 과세
                    Else
                        chkTaxFreeTF.Checked = False '부가세 없으면 면세
                    End If


                    dtpStockDate.Value = dr("StockDate") '거래일자
                    dtpStockTime.Value = dr("StockDate") '시간

                    '결제정보
                    chkPayTF.Checked = dr("PayTF") '결제완료 여부
                    cboPayMethod.Text = dr("PayMethod").ToString '결제 방법
                    cboBank.Text = dr("PayBank").ToString '카드사, 은행
                    cboCreditInstall.fnSetKey("") = dr("CreditInstall") '할부
                    dtpPayDate.Value = dr("PayDate") '결제일자
                    dtpPayTime.Value = dr("PayDate") '시간

                    '기타
                    chkCashTF.Checked = dr("CashTF") '현금영수증
                    chkTaxTF.Checked = dr("TaxTF") '세금계산서
                    chkStateTF.Checked = dr("StateTF") '거래명세서
                    txtEtcMemo.Text = dr("EtcMemo").ToString '기타메모

                Next

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default '기본 커서
        End Try

    End Sub

    ''' <summary>
    ''' Disables the panel and buttons first. On failure the caller re-enables them, and on success
    ''' the Finally block of btnOk_Click does.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        '폼 입력 체크

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' An empty or zero quantity blocks the save.
        If txtProductCount.Text.Length = 0 Or CInt(txtProductCount.GetMoneyValue) = 0 Then
            Call FUNC_MSGBOX.ShowMsg("수량을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtProductCount.Focus()
            Return False '폼 입력 체크 정지
        End If

        Return True '폼 체크 완료

    End Function

    ''' <summary>
    ''' Validates the input, derives the stock result and payment details, and saves. StockKey
    ''' decides whether the procedure records a new transaction or updates an existing one.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        '저장하기

        If fnFormValidCheck() = False Then

            pnlMain.Enabled = True '입력체크 실패시 마우스 이벤트 다시 활성
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub

        End If

        Try

            Me.Cursor = Cursors.WaitCursor '대기 커서

            ' The bank or card name stays empty unless the payment method is bank transfer or
            ' card.
            Dim strPayBank As String = ""

            ' Instalments default to 1 and are replaced only when paying by card.
            Dim intCreditInstall As Integer = 1
            ' A new entry computes it from the stock count read when the form loaded, not re-read
            ' at save time; an edit keeps the entry's own figure, as update_info shows it.
            Dim intStockResult As Integer = 0 '거래 후 재고
            If intStockKey > 0 Then
                intStockResult = CInt(txtStockCountAfter.Text)
            ElseIf rsStockDiv.Checked Then
                ' For example, a current stock of 50 and a quantity of 20 gives 70 for incoming or
                ' 30 for outgoing.
                intStockResult = intStockCount + txtProductCount.GetMoneyValue
            Else
                intStockResult = intStockCount - txtProductCount.GetMoneyValue
            End If

            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                '무통장
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strPayBank = RcCode.fnCtype(cboBank.SelectedItem).fnCode(2) '은행명
                End If

            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then

                strPayBank = RcCode.fnGetComboTextValue(cboBank) '카드사
                intCreditInstall = cboCreditInstall.fnGetSelectedKey '할부

            Else

                strPayBank = ""

            End If

            ' The date comes from one picker and the hour and minute from the other, with seconds
            ' set to zero.
            Dim dtStockDate As New DateTime(dtpStockDate.Value.Year, dtpStockDate.Value.Month, dtpStockDate.Value.Day, dtpStockTime.Value.Hour, dtpStockTime.Value.Minute, 0)
            Dim dtPayDate As New DateTime(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayTime.Value.Hour, dtpPayTime.Value.Minute, 0)


            ' Returns a scalar, and a positive value is treated as success.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_STOCK_INSERT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@StockKey", intStockKey),
                                            New SqlClient.SqlParameter("@StockDiv", rsStockDiv.Checked),
                                            New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                            New SqlClient.SqlParameter("@AgentKey", cboAgentDiv.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@StockCount", txtProductCount.GetMoneyValue),
                                            New SqlClient.SqlParameter("@StockResult", intStockResult),
                                            New SqlClient.SqlParameter("@PriceOne", txtPriceOne.GetMoneyValue),
                                            New SqlClient.SqlParameter("@PriceSum", CLng(txtPriceSum.GetMoneyValue) + CLng(txtPriceVat.GetMoneyValue)),
                                            New SqlClient.SqlParameter("@PriceVat", txtPriceVat.GetMoneyValue),
                                            New SqlClient.SqlParameter("@StockDate", dtStockDate),
                                            New SqlClient.SqlParameter("@PayTF", chkPayTF.Checked),
                                            New SqlClient.SqlParameter("@PayMethod", cboPayMethod.Text),
                                            New SqlClient.SqlParameter("@PayBank", strPayBank),
                                            New SqlClient.SqlParameter("@CreditInstall", intCreditInstall),
                                            New SqlClient.SqlParameter("@PayDate", dtPayDate),
                                            New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                            New SqlClient.SqlParameter("@CashTF", chkCashTF.Checked),
                                            New SqlClient.SqlParameter("@TaxTF", chkTaxTF.Checked),
                                            New SqlClient.SqlParameter("@StateTF", chkStateTF.Checked)
                                            )

            ' A non-positive result shows an error and leaves the dialog open with the input kept.
            If intResult > 0 Then

                If intStockKey = 0 Then
                    If rsStockDiv.Checked Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "입고 등록(" & intProductKey & "/" & txtProductCount.GetMoneyValue & ")", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("품목 거래 입고가 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출고 등록(" & intProductKey & "/" & txtProductCount.GetMoneyValue & ")", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("품목 거래 출고가 완료되었습니다.", MsgBoxStyle.Information)
                    End If

                Else
                    '수정이면
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "품목 거래 수정(" & intProductKey & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("품목 거래 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes the modal dialog and reports success to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after both success and failure, undoing the disabling done in fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default '기본 커서
        End Try

    End Sub

    Private Sub btnAgentSearch_Click(sender As Object, e As EventArgs) Handles btnAgentSearch.Click

        Try
            ' The search dialog gets the same negated direction flag as update_combo, so it offers
            ' agents of the same type.
            Dim frm As New frmAgentSearch(Not rsStockDiv.Checked)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                cboAgentDiv.fnSetKey("") = frm.fnGetAgentKey
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Switching direction reloads the agent list, which resets the selection, and recalculates
    ''' using the other stored price.
    ''' </summary>
    Private Sub rsStockDiv_CheckedChanged() Handles rsStockDiv.CheckedChanged

        Call update_combo()
        Call sbCalSumPrice()

    End Sub

    Private Sub chkPriceInputTF_CheckedChanged() Handles chkPriceInputTF.CheckedChanged

        Call sbCalSumPrice()

    End Sub

    Private Sub txtProductCount_TextChanged(sender As Object, e As EventArgs) Handles txtProductCount.TextChanged

        Call sbCalSumPrice()

    End Sub

    Private Sub txtPriceOne_TextChanged(sender As Object, e As EventArgs) Handles txtPriceOne.TextChanged

        Call sbCalSumPrice()

    End Sub

    Private Sub chkTaxFreeTF_CheckedChanged() Handles chkTaxFreeTF.CheckedChanged

        Call sbCalSumPrice()

    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        '결제 방법 변경에 따른 은행/카드사 변동


        If cboPayMethod.Items.Count <> 0 Then 'COMBO BOX 로드전 TRIGGER 회피용

            Try

                ' The bank combo is cleared and refilled for the chosen method, so bank and card
                ' entries are never mixed.
                If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                    cboBank.Items.Clear()
                    Call FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                    cboBank.Enabled = True
                    cboCreditInstall.Enabled = False
                ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                    cboBank.Items.Clear()
                    Call FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                    cboBank.Enabled = True
                    cboCreditInstall.Enabled = True
                Else
                    ' Any other method disables both the bank and instalment combos.
                    cboBank.Enabled = False
                    cboCreditInstall.Enabled = False
                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    Private Sub chkPayTF_CheckedChanged() Handles chkPayTF.CheckedChanged
        '결제여부 변경 관련

        cboPayMethod.Enabled = chkPayTF.Checked
        ' The bank combo is enabled only when payment is done and the method needs a bank or card.
        ' The instalment combo is left as it is.
        cboBank.Enabled = chkPayTF.Checked And (RcCode.fnGetComboValue(cboPayMethod) = "무통장" Or RcCode.fnGetComboValue(cboPayMethod) = "카드")
        dtpPayDate.Enabled = chkPayTF.Checked
        dtpPayTime.Enabled = chkPayTF.Checked

    End Sub

    ''' <summary>
    ''' Computes the unit price, pre-VAT sum, VAT and, for new entries, the projected stock. Every
    ''' input handler calls it.
    ''' </summary>
    Private Sub sbCalSumPrice() '거래금액 계산

        If FORM_LOAD_COMPLETE_TF Then

            Try

                Dim lngPriceOne As Long = 0
                Dim lngPriceSum As Long = 0
                Dim lngPriceVat As Long = 0

                ' Caps the quantity at 10,000 when the unit price is at most 100,000, otherwise at
                ' 1,000. Setting the capped value raises TextChanged, which re-enters this method
                ' with the capped quantity.
                If txtPriceOne.GetMoneyValueInt <= 100000 Then
                    '1개당 10만원 이하
                    '1만개 제한
                    If txtProductCount.GetMoneyValue > 10000 Then
                        txtProductCount.SetMoneyValue = 10000
                    End If

                Else
                    '1개당 10만원 초과
                    '1천개 제한
                    If txtProductCount.GetMoneyValue > 1000 Then
                        txtProductCount.SetMoneyValue = 1000
                    End If

                End If


                If chkPriceInputTF.Checked = False Then
                    '직접 입력 아닐 경우
                    If rsStockDiv.Checked Then
                        '입고인 경우
                        lngPriceOne = intProductPriceIn
                    Else
                        '출고
                        lngPriceOne = intProductPrice
                    End If
                Else
                    lngPriceOne = txtPriceOne.GetMoneyValue
                End If


                ' For example, a unit price of 1,100 and a quantity of 10 gives 11,000.
                lngPriceSum = (lngPriceOne) * CLng(txtProductCount.GetMoneyValue)

                ' VAT is treated as included in the total. 11,000 / 11 gives 1,000 VAT and leaves
                ' 10,000. CLng rounds, so 1,000 gives 91 VAT and 909.
                If chkTaxFreeTF.Checked Then
                    '과세인 경우
                    lngPriceVat = CLng(lngPriceSum / 11)
                    lngPriceSum -= lngPriceVat
                Else
                    '면제인 경우
                    lngPriceVat = 0
                End If

                txtPriceOne.SetMoneyValue = lngPriceOne '단가
                txtPriceSum.SetMoneyValue = lngPriceSum
                txtPriceVat.SetMoneyValue = lngPriceVat

                ' Edits keep the saved after-stock from update_info, so only new entries get a
                ' projection here.
                If intStockKey = 0 Then
                    '입력인 경우
                    Dim intStockTotal As Long = 0
                    If rsStockDiv.Checked Then
                        intStockTotal = intStockCount + txtProductCount.GetMoneyValue
                    Else
                        intStockTotal = intStockCount - txtProductCount.GetMoneyValue
                    End If


                    txtStockCountAfter.Text = RcUserLib.fnFormatComma(intStockTotal)
                    ' For example, with stock 5, stable stock 10 and an outgoing quantity of 8,
                    ' the result is -3 and shows in OrangeRed. An incoming quantity of 3 gives 8,
                    ' shown in Orange, and 5 or more gives green.
                    If intStockTotal < 0 Then
                        txtStockCountAfter.ForeColor = Color.OrangeRed
                    ElseIf intStockTotal < intStableCount Then
                        txtStockCountAfter.ForeColor = Color.Orange
                    ElseIf intStockTotal >= intStableCount Then
                        txtStockCountAfter.ForeColor = Color.MediumSeaGreen
                    Else
                        txtStockCountAfter.ForeColor = Color.Black
                    End If

                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub


End Class
