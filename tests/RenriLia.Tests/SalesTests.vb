' Sales and payments (issue 14): a member buys two products in cash, one with a discount; the sale
' shows in the member's history and in the payment list; the rental is returned and the other
' refunded; a sale with no product is refused.
Imports RiverControl

<Collection("Program")>
Public Class SalesTests
    Private ReadOnly fixture As ServerFixture
    Private ReadOnly strTag As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Runs act while the first modal window of type T that opens is filled in by fill, as a user
    ''' would; the program's other modal windows are noted in seen and answered OK (as Dialogs does).
    ''' </summary>
    Private Shared Sub WithDialog(Of T As Form)(seen As List(Of String), fill As Action(Of T), act As Action)
        Dim blnDone As Boolean = False
        Using tmr As New Timer With {.Interval = 20}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If Not (f.Modal AndAlso f.Visible) Then Continue For
                                         If TypeOf f Is T Then
                                             If blnDone Then Continue For
                                             blnDone = True
                                             ' Filled after this tick, so the timer keeps answering what the fill opens.
                                             Dim dlg As Form = f
                                             dlg.BeginInvoke(Sub()
                                                                 Try
                                                                     fill(DirectCast(dlg, T))
                                                                 Catch ex As Exception
                                                                     seen.Add(ex.ToString())
                                                                     dlg.DialogResult = DialogResult.Cancel
                                                                 End Try
                                                             End Sub)
                                         Else
                                             seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                             f.DialogResult = DialogResult.OK
                                         End If
                                     Next
                                 End Sub
            tmr.Start()
            act()
        End Using
        Assert.True(blnDone, GetType(T).Name & " never opened")
    End Sub

    Private Sub AddProduct(strName As String, intPrice As Integer, Optional intRentDays As Integer = 0)
        Dim frm As New frmProductAdd(0)
        frm.Show()
        Dialogs.Pump(200)
        frm.txtProductName.Text = strName
        frm.txtProductPrice.SetMoneyValue = intPrice
        If intRentDays > 0 Then
            frm.rdoProductType5.Checked = True
            frm.nudLimitDay.Value = intRentDays
        End If
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        frm.Dispose()
    End Sub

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

    ''' <summary>The sale window as FUNC_MEMBER.fnMemberPaymentAdd opens it (shown, so the test can work it), all groups, searched for this test's products.</summary>
    Private Function OpenSale(intMemberKey As Integer) As frmMemberPaymentAddNew
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        sale.Show()
        Dialogs.Pump(300)
        sale.txtSearchKeyword.Text = strTag
        Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
        Dialogs.Pump(200)
        Return sale
    End Function

    Private Shared Function Tile(pnl As Control, strName As String) As ucProductItem
        Return pnl.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strName)
    End Function

    ''' <summary>The rows of a list as text, one line per row: its cells joined by "|".</summary>
    Private Shared Function Rows(lv As ListView) As List(Of String)
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(li) String.Join("|", li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    Private Shared Sub WaitFor(worker As ComponentModel.BackgroundWorker)
        Dialogs.Pump(300)
        While worker.IsBusy
            Dialogs.Pump(100)
        End While
        Dialogs.Pump(200)
    End Sub

    Private Shared Sub Reload(list As ucPaymentList)
        Dialogs.Click(list.btnPaymentRefresh)
        WaitFor(list.BackgroundWorker1)
    End Sub

    <Fact>
    Public Sub MemberBuysTwoInCashThenReturnAndRefund()
        Session.SignIn()
        Dim strA As String = "판매A-" & strTag, strB As String = "대여B-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strA, 12000)
            AddProduct(strB, 5000, 7)
            intMemberKey = AddMember("판매회원-" & strTag)
        End Using

        Dim seen As New List(Of String)
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
        Dialogs.Click(Tile(sale.pnlMenu, strA).txtProductTitle)
        ' The rental is on the window's rental tab (its list asks for that product type).
        Dialogs.Click(sale.btnProductType4)
        Dialogs.Pump(200)
        Dialogs.Click(Tile(sale.pnlMenu, strB).txtProductTitle)
        Dialogs.Pump(200)
        Assert.Equal("17,000", sale.txtPayPrice.Text)

        ' A discount of 2,000 on the first product, through its cart tile.
        WithDialog(Of frmMemberPaymentProductCountModify)(seen,
            Sub(f)
                f.txtSalePrice.Text = "2000"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(Tile(sale.pnlSelected, strA).btnProductCountModify))
        Assert.Equal("15,000", sale.txtPayPrice.Text)
        Assert.Equal("2,000", sale.txtSalePrice.Text)

        ' Pay in cash (the method window's default) and record the sale.
        Using dialogs As New Dialogs()
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        End Using

        ' The member's history (the member window, sales tab).
        Dim infoBefore As List(Of frmMemberInfo) = Application.OpenForms.OfType(Of frmMemberInfo)().ToList()
        FUNC_MEMBER.fnMemberPopup(Nothing, intMemberKey)
        Dim info As frmMemberInfo = Application.OpenForms.OfType(Of frmMemberInfo)().Except(infoBefore).Single()
        WaitFor(info.UcMemberInfoDetail1.BackgroundWorker1)
        info.UcMemberInfoDetail1.TabControl1.SelectedTab = info.UcMemberInfoDetail1.tabMemberPayNew
        WaitFor(info.UcMemberInfoDetail1.BackgroundWorker1)
        Dim history As List(Of String) = Rows(info.UcMemberInfoDetail1.lvPayNewProduct)
        Assert.Contains(history, Function(r) r.Contains(strA & "|") AndAlso r.Contains("|2,000|0|10,000|") AndAlso r.Contains("현금"))
        Assert.Contains(history, Function(r) r.Contains(strB & "|") AndAlso r.Contains("|0|0|5,000|") AndAlso r.Contains("현금"))
        info.Dispose()

        ' The payment list, searched for this test's sale: both lines and their totals.
        Dim host As New Form With {.Size = New Drawing.Size(1300, 800)}
        Dim list As New ucPaymentList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        list.TabControl1.SelectedTab = list.tabPayment
        WaitFor(list.BackgroundWorker1)
        list.txtPayKeyword.Text = strTag
        Reload(list)
        Dim lines As List(Of String) = Rows(list.lvPaymentPaymentList)
        Assert.Equal(2, lines.Count)
        Dim status As List(Of String) = Rows(list.lvPaymentPaymentStatus)
        Assert.Contains("매출|2|15,000", status)
        Assert.Contains("할인|1|2,000", status)
        Assert.Contains("현금|2|15,000", status)

        ' The rental comes back (its row's return window) and the other is refunded (the list's refund button).
        Dim itemB As ListViewItem = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text.Contains(strB)))
        Dim frmBack As New frmMemberPaymentReturn(intMemberKey, CInt(RcCode.fnCtype(itemB.Tag).fnCode("PaymentKey")))
        Using dialogs As New Dialogs()
            frmBack.Show()
            Dialogs.Pump(200)
            frmBack.chkReturnTF.Checked = True
            Dialogs.Click(frmBack.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 반납이 완료되었습니다"))
        End Using
        frmBack.Dispose()

        Dim itemA As ListViewItem = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text.Contains(strA)))
        itemA.Selected = True
        Dialogs.Pump(100)
        Dim strRefund As String = ""
        WithDialog(Of frmMemberRefundAdd)(seen,
            Sub(f)
                strRefund = f.txtRefundPrice.Text
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnPaymentRefund))
        Assert.Equal("10,000", strRefund)
        Assert.Contains(seen, Function(s) s.Contains("환불 처리가 완료되었습니다"))
        Reload(list)
        lines = Rows(list.lvPaymentPaymentList)
        Assert.Contains(lines, Function(r) r.Contains("|판매|" & strA & "||1|"))
        Assert.Contains(lines, Function(r) r.Contains("[반납] " & strB))
        Assert.Contains(lines, Function(r) r.Contains("|판매회원-" & strTag & "|") AndAlso r.Contains("|환불|" & strA & "|") AndAlso r.Contains("|-10,000|"))
        status = Rows(list.lvPaymentPaymentStatus)
        Assert.Contains("매출|3|5,000", status)
        Assert.Contains("현금|3|5,000", status)
        host.Dispose()
    End Sub

    <Fact>
    Public Sub CardSaleIsDeclinedWhenTheTerminalCannotBeReached()
        Session.SignIn()
        Dim strC As String = "카드C-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strC, 3000)
            intMemberKey = AddMember("카드회원-" & strTag)
        End Using
        ' The shop uses a card terminal (as sign-in sets it for a KSNET shop); the terminal's module isn't there.
        VARS_KSNET.VAR_KSNET_VALID_TF = True
        Try
            Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
            Dialogs.Click(Tile(sale.pnlMenu, strC).txtProductTitle)
            Dim seen As New List(Of String)
            WithDialog(Of frmMemberPaymentAddMethod)(seen,
                Sub(f)
                    Dialogs.Click(f.btnPayMethod2)
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(sale.btnOk))
            Dialogs.Pump(300)
            Assert.Contains(seen, Function(s) s.Contains("결제실패"))
            Assert.Contains(seen, Function(s) s.Contains("판매 정보만 등록하시겠습니까"))
            Assert.DoesNotContain(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT",
                                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            Assert.Equal(0, dt.Rows.Count)
            sale.Dispose()
        Finally
            VARS_KSNET.VAR_KSNET_VALID_TF = False
        End Try
    End Sub

    <Fact>
    Public Sub SaleWithNoProductIsRefused()
        Session.SignIn()
        Dim sale As New frmMemberPaymentAddNew(AddMemberForEmptySale(), 0, 0, 0, 0)
        Using dialogs As New Dialogs()
            sale.Show()
            Dialogs.Pump(300)
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("선택한 상품이 없습니다"))
            Assert.NotEqual(DialogResult.OK, sale.DialogResult)
            Assert.True(sale.btnOk.Enabled)
        End Using
        sale.Dispose()
    End Sub

    Private Function AddMemberForEmptySale() As Integer
        Using New Dialogs()
            Return AddMember("빈판매회원-" & strTag)
        End Using
    End Function
End Class
