''' <summary>
''' One line of the kiosk payment list: product, option, count and net price. The control's
''' BackColor shows as its border and marks the product type.
''' </summary>
Public Class ucKioskPayItem
    Private intProductKey As Integer = 0
    Private strOptionName As String = ""

    Public Sub New(ProductKey As Integer, ProductName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer)
        InitializeComponent()
        intProductKey = ProductKey
        strOptionName = OptionName
        lblProductName.Text = ProductName
        lblOptionName.Text = OptionName
        fnSetProduct(ProductCount, ProductPrice, ProductSale, ProductUnCollect)
    End Sub

    Public Function fnGetProductKey() As Integer
        Return intProductKey
    End Function

    Public Function fnGetOptionName() As String
        Return strOptionName
    End Function

    Public Sub fnSetProduct(ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer)
        lblProductCount.Text = ProductCount & "개"
        ' The same net amount the payment form sums: price × count - sale - unpaid.
        lblProductPrice.Text = RiverControl.RcUserLib.fnFormatComma((ProductPrice * ProductCount - ProductSale - ProductUnCollect).ToString) & "원"
    End Sub

    Public Sub fnSetBackColor(colBack As Color)
        Me.BackColor = colBack
    End Sub
End Class
