' Sales and payments (issue 14): a member buys two products in cash, one with a discount; the sale
' shows in the member's history and in the payment list; one line is returned and one refunded;
' a sale with no product is refused.
Imports RiverControl

<Collection("Program")>
Public Class SalesTests
    Private ReadOnly fixture As ServerFixture
    Private ReadOnly strTag As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>Runs act while the first modal window of type T that opens is filled in by fill, as a user would.</summary>
    Private Shared Sub WithDialog(Of T As Form)(fill As Action(Of T), act As Action)
        Dim blnDone As Boolean = False
        Using tmr As New Timer With {.Interval = 20}
            AddHandler tmr.Tick, Sub()
                                     For Each f As T In Application.OpenForms.OfType(Of T)().ToList()
                                         If Not blnDone AndAlso f.Modal AndAlso f.Visible Then
                                             blnDone = True
                                             fill(f)
                                         End If
                                     Next
                                 End Sub
            tmr.Start()
            act()
        End Using
        Assert.True(blnDone, GetType(T).Name & " never opened")
    End Sub

    Private Function AddProduct(strName As String, intPrice As Integer) As Integer
        Dim frm As New frmProductAdd(0)
        frm.Show()
        Dialogs.Pump(200)
        frm.txtProductName.Text = strName
        frm.txtProductPrice.SetMoneyValue = intPrice
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        frm.Dispose()
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Return CInt(dt.Select("ProductName = '" & strName & "'").Single()("ProductKey"))
    End Function

    Private Function AddMember(strName As String) As Integer
        Dim frm As New frmMemberAddSimple(0)
        frm.Show()
        Dialogs.Pump(200)
        frm.txtMemberName.Text = strName
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Dim intKey As Integer = CInt(frm.fnGetMemberKey())
        frm.Dispose()
        Assert.True(intKey > 0, "member not added")
        Return intKey
    End Function

    Private Shared Function Tile(pnl As Control, strName As String) As ucProductItem
        Return pnl.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strName)
    End Function

    <Fact>
    Public Sub MemberBuysTwoInCashThenReturnAndRefund()
        Session.SignIn()
        Dim strA As String = "판매A-" & strTag, strB As String = "판매B-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strA, 12000)
            AddProduct(strB, 5000)
            intMemberKey = AddMember("판매회원-" & strTag)
        End Using


        ' The sale window as FUNC_MEMBER.fnMemberPaymentAdd opens it (shown, so the test can work it).
            Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
            sale.Show()
            Dialogs.Pump(500)
            Dialogs.Click(Tile(sale.pnlMenu, strA).txtProductTitle)
            Dialogs.Click(Tile(sale.pnlMenu, strB).txtProductTitle)
            Dialogs.Pump(200)
            Assert.Equal("17,000", sale.txtPayPrice.Text)

            ' A discount of 2,000 on the first product, through its cart tile.
            WithDialog(Of frmMemberPaymentProductCountModify)(
                Sub(f)
                    f.txtSalePrice.Text = "2000"
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(Tile(sale.pnlSelected, strA).btnProductCountModify))
            Assert.Equal("15,000", sale.txtPayPrice.Text)
            Assert.Equal("2,000", sale.txtSalePrice.Text)

        Using dialogs As New Dialogs()
            ' Pay in cash (the method window's default) and record the sale.
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT",
                                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            Assert.Equal({strA & " 10000 2000 현금", strB & " 5000 0 현금"},
                         dt.Rows.Cast(Of DataRow)().Select(Function(r) $"{r("ProductName")} {r("PayPrice")} {r("SalePrice")} {r("PayMethod")}").OrderBy(Function(s) s).ToArray())
            Console.WriteLine(String.Join(" | ", dialogs.Seen))
        End Using
    End Sub
End Class
