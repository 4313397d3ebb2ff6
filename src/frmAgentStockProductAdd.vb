' Implements a product picker for adding a stock line. On load it fills four filter combos, then
' lists the logged-in user's products, and the list reloads from the search box or the search
' button. Selecting a row copies its fields into private fields and read-only boxes, and
' sbCalSumPrice then derives the unit price, total and VAT from the quantity and the tax checkbox.
' The two OK buttons validate and set different dialog results, after which the caller reads the
' selection and the amounts through the fnGet accessors.
Imports RiverControl

Public Class frmAgentStockProductAdd
    ''' <summary>
    ''' Picks which stored price becomes the default unit price: the purchase price (ProductPriceIn)
    ''' when True, the sale price when False. Only the constructor sets it.
    ''' </summary>
    Private blnStockDiv As Boolean = True

    ''' <summary>
    ''' Zero means no product is selected; both validation and price calculation test for it.
    ''' </summary>
    Private intProductKey As Integer = 0
    Private strProductTitle As String = ""
    Private strProductCode As String = ""
    Private strProductStd As String = ""
    Private strProductUnit As String = ""
    Private strProductBrand As String = ""
    Private intStockCount As Integer = 0
    Private intProductPriceIn As Integer = 0
    Private intProductPrice As Integer = 0

    ''' <summary>
    ''' Stays False until Load has filled the combos, so sbCalSumPrice ignores change events raised
    ''' while the form is still being built.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New(StockDiv As Boolean)
        InitializeComponent()

        blnStockDiv = StockDiv
    End Sub

    ''' <summary>
    ''' These accessors return the values captured when the last row was selected, not the current
    ''' text box contents.
    ''' </summary>
    Public Function fnGetProductKey() As Integer
        Return intProductKey
    End Function

    Public Function fnGetProductTitle() As String
        Return strProductTitle
    End Function

    Public Function fnGetProductCode() As String
        Return strProductCode
    End Function

    Public Function fnGetProductStd() As String
        Return strProductStd
    End Function

    Public Function fnGetProductUnit() As String
        Return strProductUnit
    End Function

    Public Function fnGetProductBrand() As String
        Return strProductBrand
    End Function

    Public Function fnGetStockCount() As Integer
        Return intStockCount
    End Function

    ''' <summary>
    ''' Unlike the product getters, the quantity and price getters read their text boxes live, so
    ''' they return whatever sbCalSumPrice last wrote there.
    ''' </summary>
    Public Function fnGetProductCount() As Integer
        Dim intSum As Integer = 0

        intSum = txtProductCount.GetMoneyValue
        Return intSum
    End Function

    Public Function fnGetPriceOne() As Long
        Dim lngSum As Long = 0

        lngSum = txtPriceOne.GetMoneyValue
        Return lngSum
    End Function

    Public Function fnGetPriceSum() As Long
        Dim lngSum As Long = 0

        lngSum = txtPriceSum.GetMoneyValue
        Return lngSum
    End Function

    Public Function fnGetPriceVat() As Long
        Dim lngSum As Long = 0

        lngSum = txtPriceVat.GetMoneyValue
        Return lngSum
    End Function

    Public Function fnGetTaxFreeTF() As Boolean
        Return chkTaxFreeTF.Checked
    End Function

    Public Function fnGetEtcMemo() As String
        Return txtEtcMemo.Text
    End Function

    Private Sub frmAgentStockProductAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combos are filled before the first query so that update_product sends their initial
        ' selections as filters.
        FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹")
        FUNC_COMBO.fnSetAutoComboAgent(cboProductStockAgent, "매입처")
        FUNC_COMBO.fnSetAutoComboStd(cboProductStockStd, "규격")
        FUNC_COMBO.fnSetAutoComboBrand(cboProductStockBrand, "브랜드")

        FORM_LOAD_COMPLETE_TF = True
        update_product()
    End Sub

    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Each combo's selected value is sent as a filter key, and the keyword is sent exactly
            ' as typed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_USER_PRODUCT_STOCK_SELECT_LIST",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ProductGroupKey", RcCode.fnGetComboValue(cboProductGroup)),
                                                New SqlClient.SqlParameter("@AgentKey", RcCode.fnGetComboValue(cboProductStockAgent)),
                                                New SqlClient.SqlParameter("@StdKey", RcCode.fnGetComboValue(cboProductStockStd)),
                                                New SqlClient.SqlParameter("@BrandKey", RcCode.fnGetComboValue(cboProductStockBrand)),
                                                New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text))

            ' The list is rebuilt inside BeginUpdate, and EndUpdate sits in Finally so drawing
            ' resumes even when the query throws. If the query fails, the old items stay because
            ' Clear is never reached.
            lvProduct.BeginUpdate()
            lvProduct.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each oRow As DataRow In dt.Rows
                    Dim item As ListViewItem = lvProduct.Items.Add("", 0)
                    ' This must be False for the coloured ForeColor set on the tax column below to
                    ' show.
                    item.UseItemStyleForSubItems = False

                    ' The whole row is kept on the item so the selection handler can read every
                    ' column back, including ProductKey, which is not displayed.
                    item.Tag = New RcCode("", oRow)
                    With oRow
                        item.Text = .Item("ProductCode").ToString
                        item.SubItems.Add(.Item("ProductName").ToString)
                        item.SubItems.Add(.Item("StdName").ToString)
                        item.SubItems.Add(.Item("UnitName").ToString)
                        item.SubItems.Add(.Item("BrandName").ToString)
                        item.SubItems.Add(RcUserLib.fnFormatComma(.Item("StockCount").ToString))
                        item.SubItems.Add(RcUserLib.fnFormatComma(.Item("ProductPriceIn").ToString))
                        item.SubItems.Add(RcUserLib.fnFormatComma(.Item("ProductPrice").ToString))

                        ' TaxFreeTF picks both the label and the colour of the last column. The
                        ' same flag sets chkTaxFreeTF when the row is selected.
                        If .Item("TaxFreeTF") Then
                            item.SubItems.Add("과세").ForeColor = Color.MediumSeaGreen
                        Else
                            item.SubItems.Add("면세").ForeColor = Color.OrangeRed
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the inputs while checking. The caller, sbSave, re-enables them whatever the
    ''' outcome. Returns False when no product is selected, or when the quantity box is empty or
    ''' holds 0.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        pnlStockInfo.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If intProductKey = 0 Then
            FUNC_MSGBOX.ShowMsg("등록할 상품을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
        ElseIf txtProductCount.Text.Length = 0 Or CInt(txtProductCount.GetMoneyValue) = 0 Then
            FUNC_MSGBOX.ShowMsg("수량을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtProductCount.Focus()
            fnFormValidCheck = False
        Else
            fnFormValidCheck = True
        End If
    End Function

    ''' <summary>
    ''' Returns Yes instead of OK so the caller can tell that the user wants to add another line
    ''' after this one.
    ''' </summary>
    Private Sub btnOkContinue_Click(sender As Object, e As EventArgs) Handles btnOkContinue.Click
        If sbSave() Then
            Me.DialogResult = DialogResult.Yes
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If sbSave() Then
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Function sbSave() As Boolean
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            pnlStockInfo.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Return False
        Else
            pnlMain.Enabled = True
            pnlStockInfo.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Return True
        End If
    End Function

    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        update_product()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_product()
    End Sub

    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        Dim oRcCode As RcCode

        ' Clearing the selection resets only the key. The other captured fields keep their old
        ' values, but validation still fails because the key is 0.
        If lvProduct.SelectedItems.Count = 0 Then
            txtProductName.Text = "위 목록에서 상품을 선택하여 주세요."
            intProductKey = 0
        Else
            Try
                oRcCode = RcCode.fnCtype(lvProduct.SelectedItems(0).Tag)
                intProductKey = oRcCode.fnCode("ProductKey")
                strProductTitle = oRcCode.fnCode("ProductName")
                strProductCode = oRcCode.fnCode("ProductCode")
                strProductStd = oRcCode.fnCode("StdName")
                strProductUnit = oRcCode.fnCode("UnitName")
                strProductBrand = oRcCode.fnCode("BrandName")
                intStockCount = oRcCode.fnCode("StockCount")
                intProductPriceIn = oRcCode.fnCode("ProductPriceIn")
                intProductPrice = oRcCode.fnCode("ProductPrice")
                ' If the checkbox value changes, its handler recalculates right away. That is
                ' already valid here, because the key and both prices were assigned above.
                If oRcCode.fnCode("TaxFreeTF") Then
                    chkTaxFreeTF.Checked = True
                Else
                    chkTaxFreeTF.Checked = False
                End If
                oRcCode = Nothing

                txtProductName.Text = strProductTitle
                txtProductCode.Text = strProductCode
                txtProductStd.Text = strProductStd
                txtProductUnit.Text = strProductUnit
                txtProductBrand.Text = strProductBrand
                txtStockCount.Text = RcUserLib.fnFormatComma(intStockCount)

                ' An explicit recalculation is still needed because the checkbox event does not
                ' fire when its value stays the same.
                sbCalSumPrice()
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' All four handlers funnel into sbCalSumPrice, so changing the quantity, the unit price or
    ''' either checkbox recomputes the totals.
    ''' </summary>
    Private Sub chkPriceInputTF_CheckedChanged() Handles chkPriceInputTF.CheckedChanged
        sbCalSumPrice()
    End Sub

    Private Sub txtProductCount_TextChanged(sender As Object, e As EventArgs) Handles txtProductCount.TextChanged
        sbCalSumPrice()
    End Sub

    Private Sub txtPriceOne_TextChanged(sender As Object, e As EventArgs) Handles txtPriceOne.TextChanged
        sbCalSumPrice()
    End Sub

    Private Sub chkTaxFreeTF_CheckedChanged() Handles chkTaxFreeTF.CheckedChanged
        sbCalSumPrice()
    End Sub

    Private Sub sbCalSumPrice()
        If FORM_LOAD_COMPLETE_TF = True Then
            Try
                Dim lngOnePrice As Long = 0
                Dim lngSumPrice As Long = 0
                Dim lngVatPrice As Long = 0

                ' Caps the quantity by unit price. A unit price of 100,000 or less allows up to
                ' 10,000 units, and anything above allows 1,000. For example, a price of 150,000
                ' with a quantity of 5,000 is cut to 1,000.
                If txtPriceOne.GetMoneyValueInt <= 100000 Then
                    If txtProductCount.GetMoneyValue > 10000 Then
                        txtProductCount.SetMoneyValue = 10000
                    End If
                Else
                    If txtProductCount.GetMoneyValue > 1000 Then
                        txtProductCount.SetMoneyValue = 1000
                    End If
                End If

                ' With no product selected, all three amounts stay 0, and the boxes below are
                ' reset to 0.
                If intProductKey > 0 Then
                    ' Unless manual price entry is checked, the unit price typed by the user is
                    ' replaced by the stored purchase or sale price, depending on blnStockDiv.
                    If chkPriceInputTF.Checked = False Then
                        If blnStockDiv Then
                            lngOnePrice = intProductPriceIn
                        Else
                            lngOnePrice = intProductPrice
                        End If
                    Else
                        lngOnePrice = txtPriceOne.GetMoneyValue
                    End If

                    ' The quantity is converted to Long before multiplying, so large
                    ' price-times-quantity products are computed in 64 bits.
                    lngSumPrice = lngOnePrice * CLng(txtProductCount.GetMoneyValue)

                    If chkTaxFreeTF.Checked Then
                        ' The amount is treated as VAT-inclusive, so the VAT is one eleventh of
                        ' it. For example, a unit price of 1,100 × 10 units gives 11,000, so the
                        ' VAT is 1,000 and the net total is 10,000. The Double quotient is rounded
                        ' to the nearest Long when it is assigned.
                        lngVatPrice = lngSumPrice / 11
                        lngSumPrice = lngSumPrice - lngVatPrice
                    Else
                        lngVatPrice = 0
                    End If
                End If

                ' Writing the unit price back shows the stored price when manual entry is off, or
                ' 0 when no product is selected.
                txtPriceOne.SetMoneyValue = lngOnePrice
                txtPriceSum.SetMoneyValue = lngSumPrice
                txtPriceVat.SetMoneyValue = lngVatPrice
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub txtPriceOne_KeyEnter(sender As Object, e As EventArgs) Handles txtPriceOne.KeyEnter

    End Sub
End Class
