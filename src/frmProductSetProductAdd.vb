' Adds or edits one component product inside a product set, with a chosen option, a count and a
' discount, and saves it through a stored procedure. Load fills the product combo and, when
' intSetKey is positive, reloads the saved row through update_set. FORM_LOAD_COMPLETE_TF stays
' False until then, so the change handlers do not recalculate while saved values are placed.
' Afterwards, choosing a product or option sets the unit price, and each handler calls
' sbCalSumPrice to derive the total, discount and pay. btnOk_Click runs fnFormValidCheck, sends
' everything to one procedure and closes with OK on success.
Imports System.Data.SqlClient

Public Class frmProductSetProductAdd
    ''' <summary>
    ''' Key of the set product being built, set by the caller and passed to both the select and the
    ''' insert procedure.
    ''' </summary>
    Public Property intProductKey As Integer = 0
    ''' <summary>
    ''' Zero means a new component row; a positive value makes Load fetch the saved row, and it is
    ''' sent with the save.
    ''' </summary>
    Public Property intSetKey As Integer = 0
    ''' <summary>
    ''' Key of the chosen component product; 0 means none chosen, which empties the option combo and
    ''' makes validation fail.
    ''' </summary>
    Dim intSetProductKey As Integer = 0
    ''' <summary>
    ''' Every change handler returns early while this is False, so values set during Load trigger no
    ''' recalculation.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Private Sub frmProductSetProductAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboProduct(cboSetProduct, "상품 선택")
        ' intSetProductKey is still 0 here, so this call only clears and disables the option
        ' combo.
        update_product_option()

        If intSetKey > 0 Then
            update_set()
        End If
        FORM_LOAD_COMPLETE_TF = True
    End Sub
    Private Sub update_set()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Runs while the load flag is still False, so setting the combo key and text boxes
            ' below fires no recalculation and the stored price, sale and pay show exactly as
            ' saved.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ProductKey", intProductKey),
                                            New SqlParameter("@SetKey", intSetKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intSetProductKey = dr("SetProductKey")
                    ' The combo is locked so an edited row keeps its component; because the
                    ' selection handler is skipped during load, the options are fetched explicitly
                    ' next.
                    cboSetProduct.fnSetKey("") = intSetProductKey
                    cboSetProduct.Enabled = False
                    update_product_option()
                    ' The option list only holds active options (UseOnlyTF 1), so a saved option
                    ' name missing from it is added so the combo can still display it.
                    If cboProductOption.FindStringExact(dr("OptionName").ToString) < 0 Then
                        cboProductOption.Items.Add(dr("OptionName").ToString)
                    End If
                    cboProductOption.Text = dr("OptionName")

                    txtSetProductCount.SetMoneyValue = dr("SetProductCount")
                    txtSetProductPrice.SetMoneyValue = dr("SetProductPrice")
                    txtSetProductSale.SetMoneyValue = dr("SetProductSale")
                    txtSetProductPay.SetMoneyValue = dr("SetProductPay")
                    ' The unit price is rebuilt from the stored total and count, e.g. 30000 / 3
                    ' gives 10000, so later recalculations start from it.
                    txtProductPrice.SetMoneyValue = (txtSetProductPrice.GetMoneyValueInt() / txtSetProductCount.GetMoneyValueInt())
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------------
    ' Data Update
    '-------------------------------------------------------------------------------------------------------------------------------
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Refills the product combo with in-use products of type 0 behind a placeholder with
            ' key 0; the Finally block selects the first item even when the query fails.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                         New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                         New SqlParameter("@UseTF", 1),
                                         New SqlParameter("@ProductType", 0))
            cboSetProduct.BeginUpdate()
            cboSetProduct.Items.Clear()
            cboSetProduct.Items.Add(New RiverControl.RcCode("상품 선택", 0))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    cboSetProduct.Items.Add(New RiverControl.RcCode(dr("ProductName").ToString, dr))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            cboSetProduct.EndUpdate()
            If cboSetProduct.Items.Count > 0 Then
                cboSetProduct.SelectedIndex = 0
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_product_option()
        ' With no component chosen there is nothing to query, so the option list is emptied and
        ' disabled.
        If intSetProductKey = 0 Then
            cboProductOption.BeginUpdate()
            cboProductOption.Items.Clear()
            cboProductOption.EndUpdate()
            cboProductOption.Enabled = False

            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ProductKey", intSetProductKey),
                                            New SqlParameter("@UseOnlyTF", 1))
            ' Item 0 is a placeholder with key 0; the option handler ignores index 0, so selecting
            ' it leaves the unit price unchanged.
            cboProductOption.BeginUpdate()
            cboProductOption.Items.Clear()
            cboProductOption.Items.Add(New RiverControl.RcCode("옵션 선택", 0))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    cboProductOption.Items.Add(New RiverControl.RcCode(dr("OptionName").ToString, dr))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after errors too; whenever the list holds any item, the first is selected and
            ' the combo re-enabled.
            cboProductOption.EndUpdate()
            If cboProductOption.Items.Count > 0 Then
                cboProductOption.SelectedIndex = 0
                cboProductOption.Enabled = True
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------------
    ' Regist
    '-------------------------------------------------------------------------------------------------------------------------------
    Private Function fnFormValidCheck() As Boolean
        ' Controls stay disabled during the checks; on a False result btnOk_Click re-enables them,
        ' on True its Finally block does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If intSetProductKey = 0 Then
            FUNC_MSGBOX.ShowMsg("상품을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboSetProduct.Focus()
            Return False

        ElseIf txtSetProductCount.GetMoneyValueInt = 0 Then
            FUNC_MSGBOX.ShowMsg("수량을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtSetProductCount.Focus()
            Return False

        ElseIf txtSetProductPay.GetMoneyValueInt = 0 Then
            ' A zero pay amount only asks for confirmation; answering Yes falls through to Return
            ' True.
            If FUNC_MSGBOX.ShowMsg("할인금액이 0원입니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Return False
        End If

        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' One procedure handles both new and existing rows, told apart by intSetKey; the
            ' scalar result is positive on success, -1 for a duplicate component, anything else is
            ' reported as a general error.
            Dim return_key As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_INSERT",
                                                                   New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                   New SqlParameter("@ProductKey", intProductKey),
                                                                   New SqlParameter("@SetKey", intSetKey),
                                                                   New SqlParameter("@SetProductKey", intSetProductKey),
                                                                   New SqlParameter("@OptionName", cboProductOption.fnGetSelectedText()),
                                                                   New SqlParameter("@SetProductCount", txtSetProductCount.GetMoneyValueInt),
                                                                   New SqlParameter("@SetProductPrice", txtSetProductPrice.GetMoneyValueInt),
                                                                   New SqlParameter("@SetProductSale", txtSetProductSale.GetMoneyValueInt),
                                                                   New SqlParameter("@SetProductPay", txtSetProductPay.GetMoneyValueInt))
            If return_key > 0 Then
                ' A zero intSetKey is logged as an insertion, otherwise as an update, with the
                ' selected product's text in the log entry.
                If intSetKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 세트구성 등록(" & cboSetProduct.fnGetSelectedText & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("새 구성상품이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 세트구성 수정(" & cboSetProduct.fnGetSelectedText & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("구성상품 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult closes the modal form and reports OK to the caller.
                DialogResult = DialogResult.OK
            ElseIf return_key = -1 Then
                FUNC_MSGBOX.ShowMsg("이미 등록된 세트구성 상품입니다.", MsgBoxStyle.Exclamation)
                ' After a duplicate, the product combo text is cleared so another product must be
                ' chosen.
                cboSetProduct.Text = ""
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------------
    ' Control
    '-------------------------------------------------------------------------------------------------------------------------------
    Private Sub cboProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSetProduct.SelectedIndexChanged
        If FORM_LOAD_COMPLETE_TF = False Then Return

        ' Only items whose PType is "P" count as a real product; anything else, such as the
        ' placeholder, resets the key and unit price to 0.
        If cboSetProduct.fnGetSelectedRcCode.fnCode("PType") = "P" Then
            intSetProductKey = cboSetProduct.fnGetSelectedKey
            txtProductPrice.SetMoneyValue = cboSetProduct.fnGetSelectedRcCode.fnCode("ProductPrice")
        Else
            intSetProductKey = 0
            txtProductPrice.SetMoneyValue = 0
        End If

        ' The total is recalculated before the options refresh; the refresh selects placeholder
        ' index 0, which the option handler skips, so the unit price stays the product price until
        ' a real option is picked.
        sbCalSumPrice()
        update_product_option()
    End Sub
    Private Sub cboProductOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductOption.SelectedIndexChanged
        If FORM_LOAD_COMPLETE_TF = False OrElse cboProductOption.Items.Count = 0 Then Return
        ' Index 0 is the placeholder entry, so no price is taken from it.
        If cboProductOption.SelectedIndex <= 0 Then Return

        ' The selected option's price replaces the product price as the unit price, e.g. an option
        ' price of 12000 with count 2 gives a total of 24000.
        txtProductPrice.SetMoneyValue = cboProductOption.fnGetSelectedRcCode.fnCode("OptionPrice")
        sbCalSumPrice()
    End Sub
    Private Sub txtProductCount_TextChanged(sender As Object, e As EventArgs) Handles txtSetProductCount.TextChanged
        If FORM_LOAD_COMPLETE_TF = False Then Return

        ' The count is capped at 1000 before the total is derived, so typing 1500 yields 1000.
        If txtSetProductCount.GetMoneyValue > 1000 Then
            txtSetProductCount.SetMoneyValue = 1000
        End If

        sbCalSumPrice()
    End Sub
    Private Sub txtSetProductSale_TextChanged(sender As Object, e As EventArgs) Handles txtSetProductSale.TextChanged
        If FORM_LOAD_COMPLETE_TF = False Then Return

        sbCalSumPrice()
    End Sub
    ''' <summary>
    ''' Order matters: the total is recomputed first, and the discount is then clamped against that
    ''' new total. For example, a unit price of 10000 and a
    ''' count of 3 give 30000, and a discount of 5000 leaves 25000.
    ''' </summary>
    Private Sub sbCalSumPrice()
        Try
            txtSetProductPrice.SetMoneyValue = txtProductPrice.GetMoneyValueInt * txtSetProductCount.GetMoneyValueInt

            ' The discount cannot exceed the total: with a total of 30000 and a discount of 40000
            ' the discount becomes 30000 and pay becomes 0.
            If txtSetProductSale.GetMoneyValueInt > txtSetProductPrice.GetMoneyValueInt Then
                txtSetProductSale.SetMoneyValue = txtSetProductPrice.GetMoneyValueInt
            End If

            ' Pay is the total minus the already clamped discount.
            txtSetProductPay.SetMoneyValue = txtSetProductPrice.GetMoneyValueInt - txtSetProductSale.GetMoneyValueInt

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try
    End Sub
End Class
