' Sells one chosen product to every member checked in the ListView passed to the constructor,
' writing the same sale once per member. Load fills the combos, applies the stock and point
' feature switches, then fills lvProduct; choosing a product copies its key, name, price, type and
' limits into the form fields that btnOk_Click later sends to the database. The price, option,
' payment-method and point controls all lead into sbCalSumPrice, which recomputes the point amount
' shown in txtProductPoint. On OK, fnFormValidCheck runs first, then each checked member gets a
' transaction row, a payment row linked to it and an optional point row, followed by work-log
' entries. A product must be selected in lvProduct before OK can pass validation.
Imports RiverControl
Imports RiverControl.RcCode
Imports RiverControl.RcUserLib

Public Class frmMemberPaymentAddAll
    ''' <summary>
    ''' State of the product currently selected in lvProduct, set in lvProduct_SelectedIndexChanged
    ''' and read by btnOk_Click. A key of 0 means nothing is chosen, which fnFormValidCheck rejects;
    ''' update_product also uses the key to reselect the same row after the list is rebuilt.
    ''' </summary>
    Dim intProductKey As Integer = 0
    Dim strProductName As String = ""
    Dim intProductType As Integer = 0

    ''' <summary>
    ''' Limits copied from the selected product row: months and days build the expiry date in
    ''' btnOk_Click, while count and time are sent as the member's remaining count and time.
    ''' </summary>
    Dim intLimitMonth As Integer = 0
    Dim intLimitDay As Integer = 0
    Dim intLimitCount As Integer = 0
    Dim intLimitTime As Integer = 0

    ''' <summary>
    ''' The caller's member list. Only its checked items are read, and each item's Tag must carry a
    ''' "MemberKey" code for btnOk_Click.
    ''' </summary>
    Private lvTarget As ListView
    ''' <summary>
    ''' Becomes True only at the end of Load, after the first product list fill.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Keeps the caller's list reference; no members are read until OK is pressed.
    ''' </summary>
    Public Sub New(ByVal Target As ListView)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lvTarget = Target
    End Sub
    ''' <summary>
    ''' Order matters: the combos must be filled before update_product, because the product query
    ''' reads the type and group combo values.
    ''' </summary>
    Private Sub frmMemberPaymentAddAll_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCombo()

        ' Defaults the payment user to the logged-in user, and takes the point-deposit default
        ' from the saved setting.
        cboPaymentUserName.Text = VARS_LOGIN_USER_NAME
        chkPointDepositTF.Checked = My.Settings.CONFIG_PAYMENT_POINT_TF


        ' With stock management on, the stock column is shown and the option column is hidden by
        ' giving it zero width, and the sold-out filter appears; otherwise the widths swap and the
        ' filter is hidden, though its Checked value is still passed to the product query.
        If VARS_MENUUSE.VARS_USE_STOCK_TF Then
            chProductStock.Width = 60
            chProductOption.Width = 0
            chkSoldOutTF.Visible = True
        Else
            chProductStock.Width = 0
            chProductOption.Width = 60
            chkSoldOutTF.Visible = False
        End If

        ' With points switched off, every point input is disabled; the checkboxes keep whatever
        ' state Load gave them.
        If Not VARS_MENUUSE.VARS_USE_POINT_TF Then
            txtProductPoint.Enabled = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Enabled = False
        End If

        update_product()

        FORM_LOAD_COMPLETE_TF = True

        ' Checked only once, after the first fill: if the unfiltered list is empty there is
        ' nothing to sell, so OK stays disabled for the life of the form.
        If lvProduct.Items.Count = 0 Then
            ShowMsg("판매할 상품이 없습니다. 설정에서 먼저 상품을 등록하거나 단순 매출 등록을 하여주세요.", vbExclamation)
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The shop selector is shown only when the shop combo holds more than one item, and it then
    ''' takes the place of the title label; the current shop is preselected only when VARS_SHOP_KEY
    ''' is positive.
    ''' </summary>
    Private Sub sbInitCombo()
        fnSetAutoComboShop(cboShopKey, "")

        If cboShopKey.Items.Count > 1 Then
            If VARS_SHOP_KEY > 0 Then
                cboShopKey.fnSetKey("") = VARS_SHOP_KEY
            End If

            cboShopKey.Visible = True
            lblFormTitle.Visible = False
        End If

        ' The second argument of each filler is the placeholder text shown as the first entry, for
        ' example "판매 형태" for the product type filter.
        fnSetAutoComboProductType(cboProductType, "판매 형태")
        fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹")
        fnSetAutoComboPayMethod(cboPayMethod, "")
        fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)
    End Sub
    ''' <summary>
    ''' Rebuilds lvProduct from two procedure calls: the user's product groups first, then the
    ''' products matching the type, group, keyword and sold-out filters. Each product row is kept in
    ''' its item's Tag, so later lvProduct.fnSelectKey calls can read the row's columns by name.
    ''' </summary>
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Group filter value: an empty combo value gives -1 and group 0 also gives -1, so "" →
            ' -1, "0" → -1 and "7" → 7. If CInt throws, the assignment never happens, the key
            ' stays -1 and loading continues after the error report.
            Dim intGroupKey = -1
            Try
                Dim strProductKey = fnGetComboValue(cboProductGroup)
                If strProductKey.Length = 0 Then
                    intGroupKey = -1
                Else
                    intGroupKey = CInt(strProductKey)
                End If

                '상품그룹이 미지정인 경우
                If intGroupKey = 0 Then
                    intGroupKey = -1
                End If
            Catch ex As Exception
                fnErrorReport(Text, ex, "intGroupKey: " & intGroupKey)
            End Try

            ' BeginUpdate is paired with EndUpdate in Finally, so redrawing resumes even when a
            ' query fails.
            lvProduct.BeginUpdate()
            lvProduct.Groups.Clear()
            lvProduct.Items.Clear()

            ' dt is reused: it first holds the group rows, then the product rows.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    lvProduct.Groups.Add(dr("GroupKey").ToString, dr("GroupName").ToString)
                Next
            End If
            ' The catch-all group "0" is added after the user's groups, so products whose GroupKey
            ' is 0 have a group to land in. A key with no matching group leaves the item
            ' ungrouped.
            lvProduct.Groups.Add("0", "그룹 없음")

            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlClient.SqlParameter("@ProductType", fnGetComboValue(cboProductType)),
                                     New SqlClient.SqlParameter("@GroupKey", intGroupKey),
                                     New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text),
                                     New SqlClient.SqlParameter("@SoldOutTF", chkSoldOutTF.Checked),
                                     New SqlClient.SqlParameter("@UseOnlyTF", True))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem
                    ' Each item starts with empty text and image 0; the text is filled in by
                    ' product type below.
                    lvItem = lvProduct.Items.Add("", 0)
                    ' Without this, the subitem ForeColor values set below would be ignored and
                    ' the item's own color used.
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RcCode("", dr)
                    lvItem.Group = lvProduct.Groups(dr("GroupKey").ToString)

                    ' Type codes: 0 sale, 1 period, 2 coupon, 3 time, 4 rental, each with its own
                    ' color. Any other code leaves the first column blank.
                    Select Case CInt(dr("ProductType"))
                        Case 0
                            lvItem.Text = "판매"
                            lvItem.ForeColor = Color.MediumSeaGreen
                        Case 1
                            lvItem.Text = "기간"
                            lvItem.ForeColor = Color.DodgerBlue
                        Case 2
                            lvItem.Text = "쿠폰"
                            lvItem.ForeColor = Color.OrangeRed
                        Case 3
                            lvItem.Text = "시간"
                            lvItem.ForeColor = Color.MediumOrchid
                        Case 4
                            lvItem.Text = "대여"
                            lvItem.ForeColor = Color.DarkOrange
                    End Select
                    ' Subitems must be added in column order: name, stock, option, price, period,
                    ' count or time. Every branch below adds exactly one cell per column so the
                    ' columns stay aligned.
                    lvItem.SubItems.Add(dr("ProductName").ToString)

                    '재고관리
                    If CBool(dr("StockTF")) Then
                        ' Stock color: a count of 0 is orange red, a count below StableCount is
                        ' blue, and anything else is green; for example stock 3 with stable 5
                        ' shows blue. Products without stock tracking get an empty cell.
                        If dr("StockCount") = 0 Then
                            lvItem.SubItems.Add(dr("StockCount").ToString).ForeColor = Color.OrangeRed
                        ElseIf dr("StockCount") < dr("StableCount") Then
                            lvItem.SubItems.Add(dr("StockCount").ToString).ForeColor = Color.DodgerBlue
                        Else
                            lvItem.SubItems.Add(dr("StockCount").ToString).ForeColor = Color.MediumSeaGreen
                        End If
                    Else
                        lvItem.SubItems.Add("")
                    End If

                    ' Shows the number of options as "+N", for example "+2"; products with no
                    ' options get an empty cell.
                    If CInt(dr("OptionCount")) = 0 Then
                        lvItem.SubItems.Add("")
                    Else
                        lvItem.SubItems.Add("+" & dr("OptionCount").ToString).ForeColor = Color.DodgerBlue
                    End If

                    lvItem.SubItems.Add(fnFormatComma(dr("ProductPrice").ToString))
                    ' Plain sale products (type 0) have no period or usage limit, so both of those
                    ' cells stay blank.
                    If CInt(dr("ProductType")) = 0 Then
                        lvItem.SubItems.Add("")
                        lvItem.SubItems.Add("")
                    Else
                        '기간 정하기...0인 경우 구분...
                        If CInt(dr("LimitMonth")) > 0 And CInt(dr("LimitDay")) > 0 Then
                            ' Period text: both parts positive gives "1개월 15일" for 1 month 15
                            ' days; only months or only days shows that part alone; both zero
                            ' shows "무기한" (no limit) in orange red.
                            lvItem.SubItems.Add(dr("LimitMonth").ToString & "개월 " & dr("LimitDay").ToString & "일")
                        ElseIf CInt(dr("LimitMonth")) > 0 Then
                            lvItem.SubItems.Add(dr("LimitMonth").ToString & "개월")
                        ElseIf CInt(dr("LimitDay")) > 0 Then
                            lvItem.SubItems.Add(dr("LimitDay").ToString & "일")
                        Else
                            lvItem.SubItems.Add("무기한").ForeColor = Color.OrangeRed
                        End If

                        ' Coupons (type 2) show their use count and time products (type 3) their
                        ' hours; other types get a blank cell.
                        If CInt(dr("ProductType")) = 2 Then
                            lvItem.SubItems.Add(dr("LimitCount").ToString & "회")
                        ElseIf CInt(dr("ProductType")) = 3 Then
                            lvItem.SubItems.Add(dr("LimitTime").ToString & "시간")
                        Else
                            lvItem.SubItems.Add("")
                        End If
                    End If

                    ' Keeps the previously chosen product selected when a filter or search
                    ' rebuilds the list.
                    If intProductKey = CInt(dr("ProductKey")) Then
                        lvItem.Selected = True
                    End If

                    lvItem = Nothing
                Next
            End If
        Catch ex As Exception
            ' On failure the list keeps whatever rows were added before the error.
            fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' While the search box has focus, Enter runs the keyword search instead of submitting the
    ''' sale; leaving the box makes OK the default button again.
    ''' </summary>
    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        Me.AcceptButton = btnKeywordSearch
    End Sub
    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub
    ''' <summary>
    ''' Pressing Enter in the search box and clicking the search button both re-run the same
    ''' filtered query.
    ''' </summary>
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        update_product()
    End Sub
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_product()
    End Sub

    ''' <summary>
    ''' Disables the panel and buttons before any prompt, so the sale can't be submitted twice while
    ''' a question is open. On False the caller re-enables them; on True they stay disabled through
    ''' the insert loop.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If intProductKey = 0 Then
            ShowMsg("구매할 상품이 목록에서 선택하여 주세요.", vbExclamation)
            Return False
        End If

        ' A negative pay amount is allowed, but only after the user confirms it.
        If txtPayPrice.GetMoneyValueInt < 0 Then
            If ShowMsg("결제 금액이 마이너스입니다. 그대로 판매 등록을 하시겠습니까?", vbYesNo Or vbQuestion) = DialogResult.No Then
                Return False
            End If
        End If

        ' For a credit (unpaid) sale, the user may choose to drop the SMS notice; this changes the
        ' checkbox but never rejects the form.
        If chkCashCreditTF.Checked And chkSmsSendTF.Checked Then
            If ShowMsg("외상 거래를 선택하였습니다. 상품 판매 알림 메시지를 전송하시겠습니까?", vbYesNo Or vbQuestion) = DialogResult.No Then
                chkSmsSendTF.Checked = False
            End If
        End If

        ' Card installments need at least 50,000: for example, 30,000 with an installment key of 3
        ' is rejected, while a key of 1 always passes.
        If fnGetComboValue(cboPayMethod) = "카드" And txtPayPrice.GetMoneyValueInt < 50000 And cboCreditInstall.fnGetSelectedKey > 1 Then
            ShowMsg("5만원 미만 결제시 할부를 할 수 없습니다.", vbExclamation)
            Return False
        End If

        ' Selecting both a cash receipt and a tax invoice needs confirmation, but can still go
        ' ahead.
        If chkCashReceiptTF.Checked And chkTaxReceiptTF.Checked Then
            If ShowMsg("현금영수증과 세금계산서를 동시에 선택하였습니다. 계속하시겠습니까?", vbYesNo Or vbQuestion) = DialogResult.No Then
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' After validation, one transaction, one payment and an optional point row are inserted for
    ''' each checked member, all with the same product and payment values.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intCount As Integer = 0
            Dim intTransactionKey As Integer = 0
            Dim intMemberKey As Integer = 0
            Dim strPayBank As String = ""
            Dim intCreditInstall As Integer = 1
            Dim strSellDate As Date
            Dim strPayDate As Date
            Dim strLimitDate As Date
            Dim strEreceiptKey As String

            ' Bank or card detail by payment method: bank transfer ("무통장") stores field 2 of the
            ' chosen bank item, card stores the combo text plus the installment key, and other
            ' ("기타") stores the selected text. The installment stays 1 unless the method is card.
            If fnGetComboValue(cboPayMethod) = "무통장" Then
                If fnGetComboValue(cboBank) > 0 Then
                    strPayBank = fnCtype(cboBank.SelectedItem).fnCode(2)
                End If
            ElseIf fnGetComboValue(cboPayMethod) = "카드" Then
                strPayBank = fnGetComboTextValue(cboBank)
                intCreditInstall = cboCreditInstall.fnGetSelectedKey
            ElseIf fnGetComboValue(cboPayMethod) = "기타" Then
                If fnGetComboValue(cboBank) > 0 Then
                    strPayBank = cboBank.fnGetSelectedText
                End If
            Else
                strPayBank = ""
            End If

            ' Date, hour and minute come from the pickers and the seconds from the clock; for
            ' example, a picker at 14:05 pressed at second 37 gives 14:05:37.
            strSellDate = New Date(dtpSellDate.Value.Year, dtpSellDate.Value.Month, dtpSellDate.Value.Day, dtpSellDate.Value.Hour, dtpSellDate.Value.Minute, Now.Second)
            strPayDate = New Date(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayDate.Value.Hour, dtpPayDate.Value.Minute, Now.Second)
            strLimitDate = Now
            ' One random code is generated per batch, so every member's payment row gets the same
            ' eReceipt code.
            strEreceiptKey = fnGetRandomString(8, False)

            '기간용안 때 만료 기간 체크해서 적용하기
            If intProductType = 1 Or intProductType = 2 Or intProductType = 3 Or intProductType = 4 Then
                ' Expiry for types 1 to 4: with no months and no days it is five years after the
                ' sell date; otherwise months are added before days, so 1 month and 10 days from
                ' the sell date. Plain sales use the current time.
                If intLimitMonth = 0 And intLimitDay = 0 Then
                    strLimitDate = strSellDate.AddYears(5)
                Else
                    strLimitDate = strSellDate.AddMonths(intLimitMonth).AddDays(intLimitDay)
                End If
            Else
                strLimitDate = Now
            End If

            ' The remaining count is read again from the selected product row just before the
            ' loop.
            intLimitCount = lvProduct.fnSelectKey("LimitCount")

            ' Each member's inserts stand alone: if one call throws, the loop stops, and the catch
            ' block doesn't undo the rows already written for earlier members.
            For Each lvItem As ListViewItem In lvTarget.CheckedItems
                intMemberKey = fnCtype(lvItem.Tag).fnCode("MemberKey")

                ' The transaction key returned here links this member's payment row and point row
                ' to the same transaction.
                intTransactionKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSANCTION_INSERT",
                                                               New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                               New SqlClient.SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey),
                                                               New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                               New SqlClient.SqlParameter("@PayPrice", txtPayPrice.GetMoneyValueInt),
                                                               New SqlClient.SqlParameter("@PayCash", 0),
                                                               New SqlClient.SqlParameter("@PayCredit", 0),
                                                               New SqlClient.SqlParameter("@PayBank", strPayBank),
                                                               New SqlClient.SqlParameter("@CreditInstall", intCreditInstall))

                ' Every value except MemberKey and TransactionKey is the same for each member, and
                ' the point amount is taken from txtProductPoint as sbCalSumPrice last left it.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT",
                                                  New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@PaymentKey", 0), '프로시져에서 처리
                                                  New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                  New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                                  New SqlClient.SqlParameter("@OptionName", fnGetComboTextValue(cboProductOption)),
                                                  New SqlClient.SqlParameter("@ProductType", intProductType),
                                                  New SqlClient.SqlParameter("@PayCount", 1),
                                                  New SqlClient.SqlParameter("@SalePrice", txtSalePrice.GetMoneyValueInt),
                                                  New SqlClient.SqlParameter("@PayPrice", txtPayPrice.GetMoneyValueInt),
                                                  New SqlClient.SqlParameter("@UnPayPrice", txtUnPayPrice.GetMoneyValueInt),
                                                  New SqlClient.SqlParameter("@PayMethod", fnGetComboValue(cboPayMethod)),
                                                  New SqlClient.SqlParameter("@PayBank", strPayBank),
                                                  New SqlClient.SqlParameter("@CreditInstall", intCreditInstall),
                                                  New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                                  New SqlClient.SqlParameter("@SellDate", strSellDate),
                                                  New SqlClient.SqlParameter("@PayDate", strPayDate),
                                                  New SqlClient.SqlParameter("@LimitDate", strLimitDate),
                                                  New SqlClient.SqlParameter("@RemainCount", intLimitCount),
                                                  New SqlClient.SqlParameter("@RemainTime", intLimitTime),
                                                  New SqlClient.SqlParameter("@CashReceiptTF", chkCashReceiptTF.Checked),
                                                  New SqlClient.SqlParameter("@TaxReceiptTF", chkTaxReceiptTF.Checked),
                                                  New SqlClient.SqlParameter("@CashCreditTF", chkCashCreditTF.Checked),
                                                  New SqlClient.SqlParameter("@PaymentUserName", fnGetComboTextValue(cboPaymentUserName)),
                                                  New SqlClient.SqlParameter("@SendSmsTF", chkSmsSendTF.Checked),
                                                  New SqlClient.SqlParameter("@SmsProductName", strProductName),
                                                  New SqlClient.SqlParameter("@SmsPayPrice", txtPayPrice.GetMoneyValueInt),
                                                  New SqlClient.SqlParameter("@CouponKey", 0),
                                                  New SqlClient.SqlParameter("@CouponNumberKey", 0),
                                                  New SqlClient.SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue),
                                                  New SqlClient.SqlParameter("@eReceiptCode", strEreceiptKey),
                                                  New SqlClient.SqlParameter("@KsCatKey", 0),
                                                  New SqlClient.SqlParameter("@TransactionKey", intTransactionKey))

                ' A point row is written only when deposit is checked and the amount is positive;
                ' it is titled with the product name and tied to the same transaction.
                If chkPointDepositTF.Checked Then
                    If txtProductPoint.GetMoneyValue > 0 Then
                        DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                     New SqlClient.SqlParameter("@PointKey", 0),
                                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                     New SqlClient.SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue),
                                                     New SqlClient.SqlParameter("@PointDepositTitle", strProductName),
                                                     New SqlClient.SqlParameter("@TransactionKey", intTransactionKey),
                                                     New SqlClient.SqlParameter("@SendSmsTF", chkSmsSendTF.Checked))
                    End If
                End If

                ' The count of members processed feeds the batch summary entry written after the
                ' loop.
                intCount += 1
                fnAddWorking(WORK_INSERT, "상품 판매(" & strProductName & ")", intMemberKey, 0, 0, 0, False)
            Next

            fnAddWorking(WORK_INSERT, "상품 일괄 판매(" & intCount & "건)", 0, 0, 0, 0, False)

            ShowMsg("상품 일괄 판매가 완료되었습니다.", vbInformation)

            ' Setting DialogResult closes a modal form; a non-modal form is closed explicitly.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            If Modal = False Then Me.Close()
        Catch ex As Exception
            ' Controls are re-enabled so the user can retry; any members already processed keep
            ' their rows.
            fnErrorReport(Me.Text, ex)
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Changing the type, group or sold-out filter re-runs the product query right away.
    ''' </summary>
    Private Sub cboProductType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductType.SelectedIndexChanged
        update_product()
    End Sub
    Private Sub cboProductGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductGroup.SelectedIndexChanged
        update_product()
    End Sub
    Private Sub chkSoldOutTF_CheckedChanged() Handles chkSoldOutTF.CheckedChanged
        update_product()
    End Sub
    ''' <summary>
    ''' Copies the chosen row into the form fields, reloads that product's options, clears the sale
    ''' and unpaid amounts, and sets the pay amount to the list price. Any key that isn't positive
    ''' is treated as no selection, and in that case the earlier product fields are left as they
    ''' were.
    ''' </summary>
    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        Try
            intProductKey = lvProduct.fnSelectKey("ProductKey")

            If intProductKey > 0 Then
                cboProductOption.Enabled = True
                cboProductOption.Items.Clear()
                fnSetAutoComboProductOption(cboProductOption, "옵션 선택", intProductKey)

                strProductName = lvProduct.fnSelectKey("ProductName")
                txtProductName.Text = strProductName

                txtSalePrice.SetMoneyValue = 0
                txtUnPayPrice.SetMoneyValue = 0
                txtPayPrice.SetMoneyValue = CInt(lvProduct.fnSelectKey("ProductPrice"))

                intProductType = lvProduct.fnSelectKey("ProductType")
                intLimitMonth = lvProduct.fnSelectKey("LimitMonth")
                intLimitDay = lvProduct.fnSelectKey("LimitDay")
                intLimitCount = lvProduct.fnSelectKey("LimitCount")
                intLimitTime = lvProduct.fnSelectKey("LimitTime")
            Else
                '선택이 해제된 경우....
                cboProductOption.Enabled = False
                txtProductName.Text = "위 목록에서 판매 등록할 상품을 선택하여 주세요."
            End If

            ' Runs on both paths, so the point amount always follows the current price and
            ' selection.
            sbCalSumPrice()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' An empty option list or no selection does nothing. An option whose value is positive
    ''' replaces the pay amount with that option's OptionPrice and recomputes the points.
    ''' </summary>
    Private Sub cboProductOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductOption.SelectedIndexChanged
        If cboProductOption.Items.Count = 0 Then Exit Sub
        If cboProductOption.SelectedIndex = -1 Then Exit Sub

        Try
            If fnGetComboValue(cboProductOption) > 0 Then
                txtPayPrice.SetMoneyValue = fnCtype(cboProductOption.SelectedItem).fnCodeRow("OptionPrice")
                sbCalSumPrice()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' In auto mode the point box becomes read-only, because sbCalSumPrice overwrites it.
    ''' </summary>
    Private Sub chkAutoPointTF_CheckedChanged() Handles chkAutoPointTF.CheckedChanged
        txtProductPoint.ReadOnly = chkAutoPointTF.Checked
        sbCalSumPrice()
    End Sub
    Private Sub chkPointDepositTF_CheckedChanged() Handles chkPointDepositTF.CheckedChanged
        sbCalSumPrice()
    End Sub
    ''' <summary>
    ''' Empty text is skipped so that clearing a box does not trigger a recalculation.
    ''' </summary>
    Private Sub txtProductPoint_KeyEnter(sender As Object, e As EventArgs) Handles txtProductPoint.KeyEnter
        If txtProductPoint.Text.Length = 0 Then Exit Sub
        sbCalSumPrice()
    End Sub
    Private Sub txtSalePrice_TextChanged(sender As Object, e As EventArgs) Handles txtSalePrice.TextChanged
        If txtSalePrice.Text.Length = 0 Then Exit Sub
        sbCalSumPrice()
    End Sub
    Private Sub txtUnPayPrice_TextChanged(sender As Object, e As EventArgs) Handles txtUnPayPrice.TextChanged
        If txtUnPayPrice.Text.Length = 0 Then Exit Sub
        sbCalSumPrice()
    End Sub
    ''' <summary>
    ''' When the pay date must match the sell date, the pay picker is disabled and copied from the
    ''' sell picker; sbSameAccountDate keeps the two in step on later sell-date changes.
    ''' </summary>
    Private Sub chkSameAccountDateTF_CheckedChanged() Handles chkSameSellDateTF.CheckedChanged
        dtpPayDate.Enabled = Not chkSameSellDateTF.Checked

        If chkSameSellDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
        End If
    End Sub
    Private Sub dtpAccountDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpSellDate.ValueChanged
        sbSameAccountDate()
    End Sub
    Private Sub sbSameAccountDate()
        If chkSameSellDateTF.Checked Then
            dtpPayDate.Value = dtpSellDate.Value
        End If
    End Sub
    ''' <summary>
    ''' Refills cboBank with the list for the chosen method. Installments are enabled only for card,
    ''' and receipts are disabled only for card; any other method disables the bank and installment
    ''' combos but leaves the receipt checkboxes as they were.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Items.Count = 0 Then Exit Sub

        Try
            If fnGetComboValue(cboPayMethod) = "무통장" Then
                cboBank.Items.Clear()
                fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False

                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            ElseIf fnGetComboValue(cboPayMethod) = "카드" Then
                cboBank.Items.Clear()
                fnSetAutoComboCredit(cboBank, "카드 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = True

                chkCashReceiptTF.Enabled = False
                chkTaxReceiptTF.Enabled = False
            ElseIf fnGetComboValue(cboPayMethod) = "기타" Then
                cboBank.Items.Clear()
                fnSetAutoComboPayEtc(cboBank, "기타 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False

                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            Else
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
            End If

            sbCalSumPrice()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Points: 0 when deposit is off, the typed value in manual mode, or in auto mode the product's
    ''' MemberPoint. A MemberPoint of -1 falls back to a percentage of the pay amount: cash and bank
    ''' transfer use VAR_POINT_CASH_PER and every other method uses VAR_POINT_CREDIT_PER. For
    ''' example, 30,000 at 3 percent gives 900, and CInt rounds 123.45 down to 123.
    ''' </summary>
    Private Sub sbCalSumPrice()
        Try
            Dim intMemberPoint As Integer = 0

            If chkPointDepositTF.Checked Then
                If chkAutoPointTF.Checked Then
                    intMemberPoint = lvProduct.fnSelectKey("MemberPoint")

                    If intMemberPoint = -1 Then
                        '상품에서 적립 포인트를 따로 지정하지 않은 경우 결제 방법별 적립률로 계산
                        If fnGetComboValue(cboPayMethod) = "현금" Or fnGetComboValue(cboPayMethod) = "무통장" Then
                            intMemberPoint = CInt(txtPayPrice.GetMoneyValueInt * VAR_POINT_CASH_PER / 100.0F)
                        Else
                            intMemberPoint = CInt(txtPayPrice.GetMoneyValueInt * VAR_POINT_CREDIT_PER / 100.0F)
                        End If
                    End If
                Else
                    intMemberPoint = CInt(txtProductPoint.GetMoneyValue)
                End If
            Else
                intMemberPoint = 0
            End If

            txtProductPoint.SetMoneyValue = intMemberPoint
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
