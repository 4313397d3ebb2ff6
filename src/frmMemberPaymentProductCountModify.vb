' Dialog for editing one product line of a member payment: option, count, unit price, discount and
' unpaid amount. The constructor fills the fields, and the Load handler fills the option combo and
' reselects the given option. Every edit to the four amount boxes recomputes the line total. OK
' closes with DialogResult.OK only after the count check passes, and the edited values are read
' back through the fnGet functions.
Imports RiverControl

Public Class frmMemberPaymentProductCountModify : Inherits frm00ShowDialog
    Private intProductKey As Integer = 0
    Private strOptionName As String = ""
    Sub New(inProductKey As Integer, strProductName As String, inOptionName As String, intProductCount As Integer,
            intProductPrice As Integer, intSalePrice As Integer, intUnPayPrice As Integer)
        ' 이 호출은 디자이너에게 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intProductKey = inProductKey
        txtProductName.Text = strProductName
        strOptionName = inOptionName
        txtProductCount.Text = intProductCount
        txtProductPrice.Text = intProductPrice
        txtSalePrice.Text = intSalePrice
        ' An unpaid price of -1 means the amount is not editable. The box shows 0 and is disabled,
        ' so it still subtracts nothing from the total.
        If intUnPayPrice = -1 Then
            txtUnPayPrice.Text = 0
            txtUnPayPrice.Enabled = False
        Else
            txtUnPayPrice.Text = intUnPayPrice
        End If
    End Sub
    Private Sub frmMemberPaymentProductCountModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        FUNC_COMBO.fnSetAutoComboProductOption(cboProductOption, "옵션 선택", intProductKey)
        ' The combo is filled first so that setting Text can match an existing item. An empty
        ' option name leaves the placeholder in place.
        If strOptionName.Length > 0 Then cboProductOption.Text = strOptionName
    End Sub
    Function fnGetProductOption() As String
        Return RcCode.fnGetComboTextValue(cboProductOption)
    End Function
    Function fnGetProductCount() As Long
        Return txtProductCount.GetMoneyValue
    End Function
    Function fnGetProductPrice() As Long
        Return txtProductPrice.GetMoneyValue
    End Function
    Function fnGetSalePrice() As Long
        Return txtSalePrice.GetMoneyValue
    End Function
    Function fnGetUnPayPrice() As Long
        Return txtUnPayPrice.GetMoneyValue
    End Function
    Private Function fnFormValidCheck() As Boolean
        ' Controls stay disabled on both return paths, so btnOk_Click must re-enable them whether
        ' the check passes or fails.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        ' Counts from 1 through 1000 pass, because the upper test is a strict greater-than.
        If txtProductCount.GetMoneyValue = 0 Then
            FUNC_MSGBOX.ShowMsg("수량은 1 이상의 숫자로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtProductCount.GetMoneyValue > 1000 Then
            FUNC_MSGBOX.ShowMsg("수량은 1000 미만의 숫자로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True
        ' Setting DialogResult on a modal form closes it and returns OK to ShowDialog.
        DialogResult = DialogResult.OK
    End Sub
    Private Sub cboProductOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductOption.SelectedIndexChanged
        If cboProductOption.Items.Count = 0 Then Exit Sub
        If cboProductOption.SelectedIndex = -1 Then Exit Sub
        Try
            ' Only items whose value is positive replace the unit price with their OptionPrice.
            ' Writing the price raises TextChanged, which recomputes the total.
            If RcCode.fnGetComboValue(cboProductOption) > 0 Then
                '옵션 기본 금액 설정
                txtProductPrice.SetMoneyValue = RcCode.fnCtype(cboProductOption.SelectedItem).fnCodeRow("OptionPrice")
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub
    Private Sub txtProductCount_TextChanged(sender As Object, e As EventArgs) Handles txtProductCount.TextChanged, txtProductPrice.TextChanged, txtSalePrice.TextChanged, txtUnPayPrice.TextChanged
        Try
            ' Emptied boxes are reset to "0" so every value parses. The reset raises this handler
            ' again once, this time with text present.
            If txtProductCount.Text.Length = 0 Then txtProductCount.Text = "0"
            If txtProductPrice.Text.Length = 0 Then txtProductPrice.Text = "0"
            If txtSalePrice.Text.Length = 0 Then txtSalePrice.Text = "0"
            If txtUnPayPrice.Text.Length = 0 Then txtUnPayPrice.Text = "0"
            Dim intProductCount As Long = txtProductCount.GetMoneyValue
            Dim intProductPrice As Long = txtProductPrice.GetMoneyValue
            Dim intSalePrice As Long = txtSalePrice.GetMoneyValue
            Dim intUnPayPrice As Long = txtUnPayPrice.GetMoneyValue
            ' Total is count times price, minus discount and unpaid amount. For example, 3 × 10000
            ' − 2000 − 5000 = 23000, and the result may go negative.
            txtProductPriceSum.Text = RiverControl.RcUserLib.fnFormatComma(CStr(intProductCount * intProductPrice - intSalePrice - intUnPayPrice))
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub
End Class
