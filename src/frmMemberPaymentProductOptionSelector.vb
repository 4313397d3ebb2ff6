' Dialog for choosing an option of one product. The constructor stores the product key and base
' price and shows the name and price. On load, the option combo is filled for that key. Each
' option change updates the price box, and after OK the caller reads the chosen option and the
' price from the getters.
Imports RiverControl

Public Class frmMemberPaymentProductOptionSelector
    Inherits RenriLia.frm00ShowDialog

#Region "변수"
    Private intProductKey As Integer = 0
    ''' <summary>
    ''' Base price is kept so it can be restored when the selected option has no positive value.
    ''' </summary>
    Private intProductPrice As Integer = 0
#End Region

#Region "생성자"
    Public Sub New(ByVal inProductKey As Integer, ByVal strProductName As String, ByVal ProductPrice As Integer)
        InitializeComponent()

        intProductKey = inProductKey

        txtProductName.Text = strProductName

        intProductPrice = ProductPrice
        txtProductPrice.SetMoneyValue = intProductPrice

    End Sub
#End Region

#Region "Form"
    Private Sub frmMemberPaymentProductCountModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        FUNC_COMBO.fnSetAutoComboProductOption(cboProductOption, "옵션 선택", intProductKey)
    End Sub

#End Region

#Region "Get Value"
    Public Function fnGetProductOption() As String
        Return RcCode.fnGetComboTextValue(cboProductOption)
    End Function

    ''' <summary>
    ''' Returns whatever the price box holds: the option price or the base price, as last set by the
    ''' selection handler.
    ''' </summary>
    Public Function fnGetProductPrice() As Long
        Return txtProductPrice.GetMoneyValue
    End Function
#End Region

#Region "유효성 체크"
    ''' <summary>
    ''' Controls disabled here stay disabled until btnOk_Click re-enables them on either result.
    ''' This always returns True.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '----------------------------------------------------------------------------------------
        ' 종료
        '----------------------------------------------------------------------------------------
        Return True

    End Function
#End Region

#Region "Button"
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

        ' Setting DialogResult closes the modal dialog with OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub
#End Region

#Region "OP변경시"
    Private Sub cboProductOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductOption.SelectedIndexChanged

        If cboProductOption.Items.Count = 0 Then Exit Sub
        If cboProductOption.SelectedIndex = -1 Then Exit Sub

        Try

            ' For example, with a base price of 10000, an option whose value is positive and whose
            ' OptionPrice is 12000 shows 12000. Choosing an entry with a value of 0 or less shows
            ' 10000 again.
            If RcCode.fnGetComboValue(cboProductOption) > 0 Then
                txtProductPrice.SetMoneyValue = RcCode.fnCtype(cboProductOption.SelectedItem).fnCodeRow("OptionPrice")
            Else
                txtProductPrice.SetMoneyValue = intProductPrice
            End If

        Catch ex As Exception
            ' On error the price box keeps its previous amount.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub
        End Try

    End Sub
#End Region

End Class
