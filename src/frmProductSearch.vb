' Lets the user pick one product from a stock list and hands its details back to the caller. On
' load and on each search click, a stored procedure is queried with the user key and the keyword
' text, and the list view is refilled with one item per row. Selecting an item copies its key,
' name and stock count into the public properties. OK or a double-click closes the dialog with
' DialogResult.OK, but only once a product key is set.
Imports RiverControl

Public Class frmProductSearch
    Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' The caller may preset this; zero means the logged-in user's key is used at load.
    ''' </summary>
    Public Property intUserKey As Integer = 0
    ''' <summary>
    ''' Stays zero until an item is selected, and sbSave refuses to close while it is zero.
    ''' </summary>
    Public Property intProductKey As Integer = 0
    Public Property strProductTitle As String = ""
    Public Property intStockCount As Integer = 0

    Private Sub frmProductSearch_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Me.intUserKey = 0 Then
            Me.intUserKey = VARS.VARS_LOGIN_USER_KEY
        End If
        Call update_product()
    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch; any error is reported, and Finally restores painting and the
    ''' cursor.
    ''' </summary>
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            'list 

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_STOCK_SELECT_LIST",
                                            {
                                             New SqlClient.SqlParameter("@UserKey", Me.intUserKey),
                                             New SqlClient.SqlParameter("@SearchKeyword", Me.txtSearchKeyword.Text)
                                            })

            Me.lvProduct.BeginUpdate()
            Me.lvProduct.Items.Clear()
            If dt.Rows.Count > 0 Then
                Dim row As DataRow
                For Each row In dt.Rows
                    With Me.lvProduct.Items.Add("", 0)
                        ' Must be off, or the per-subitem ForeColor set on the tax column would be
                        ' ignored.
                        .UseItemStyleForSubItems = False
                        ' Keeps the whole row on the item, so selection can read ProductKey, which
                        ' no column shows.
                        .Tag = New RcCode("", row)
                        .Text = row.Item("ProductCode").ToString
                        .SubItems.Add(row.Item("ProductName").ToString)
                        .SubItems.Add(row.Item("StdName").ToString)
                        .SubItems.Add(row.Item("UnitName").ToString)
                        .SubItems.Add(row.Item("BrandName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(row.Item("StockCount").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(row.Item("ProductPriceIn").ToString))
                        .SubItems.Add(RcUserLib.fnFormatComma(row.Item("ProductPrice").ToString))
                        ' CBool throws on a DBNull value, which stops filling at that row and goes
                        ' to the error report.
                        If CBool(row.Item("TaxFreeTF")) = True Then
                            .SubItems.Add("과세").ForeColor = Color.MediumSeaGreen

                        Else
                            .SubItems.Add("면세").ForeColor = Color.OrangeRed

                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnKeywordSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeywordSearch.Click
        Call update_product()
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Call sbSave()
    End Sub

    Private Sub lvProduct_DoubleClick(sender As Object, e As EventArgs) Handles lvProduct.DoubleClick
        Call sbSave()
    End Sub
    Private Sub sbSave()
        If Me.intProductKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("상품을 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Setting DialogResult on a modal form closes it, so the caller can read the selected
        ' properties.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        ' Resetting all three values when nothing is selected keeps OK from returning an earlier
        ' product.
        If Me.lvProduct.SelectedItems.Count = 0 Then
            Me.intProductKey = 0
            Me.strProductTitle = ""
            Me.intStockCount = 0
            Exit Sub
        End If
        Try
            ' Only the first selected item is read, so a multi-select still yields one product.
            Dim tag As RcCode = RcCode.fnCtype(Me.lvProduct.SelectedItems(0).Tag)
            Me.intProductKey = tag.fnCode("ProductKey")
            Me.strProductTitle = tag.fnCode("ProductName")
            Me.intStockCount = tag.fnCode("StockCount")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
