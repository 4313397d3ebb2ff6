' Products, stock and staff: two products added from the product list (one refused
' without a name, one with a name taken), the first's reservation window (예약 설정) on its own name
' and price and reopened with what it saved; stock received from a supplier raises the count and a
' member sale lowers it; two staff members added, an attendance recorded, a holiday entered and
' accepted (and counted as used), their pay window's totals, one removed; a staff member signs in
' with their own permissions.
Imports RiverControl

<Collection("Program")>
Public Class ProductStaffTests
    Private ReadOnly fixture As ServerFixture
    Private ReadOnly strTag As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Runs act while the first modal window of type T that opens is filled in by fill, as a user
    ''' would; the program's other modal windows are noted in seen and answered OK.
    ''' </summary>
    Private Shared Sub WithDialog(Of T As Form)(seen As List(Of String), fill As Action(Of T), act As Action)
        Dim blnDone As Boolean = False
        Dim sw As New Stopwatch()
        Using tmr As New Timer With {.Interval = 20}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If Not (f.Modal AndAlso f.Visible) Then Continue For
                                         If TypeOf f Is T AndAlso blnDone Then
                                             ' A window its OK left open (refused) is closed, so the test fails instead of waiting.
                                             If sw.ElapsedMilliseconds > 5000 Then seen.Add(GetType(T).Name & " stayed open") : f.DialogResult = DialogResult.Cancel
                                         ElseIf TypeOf f Is T Then
                                             blnDone = True
                                             sw.Restart()
                                             ' Filled after this tick, so the messages its OK shows are answered by later ticks.
                                             f.BeginInvoke(Sub() fill(DirectCast(f, T)))
                                         ElseIf Not TypeOf f Is T Then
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

    Private Shared Function OpenMenu(Of T As UserControl)(main As frmMainMdi5, menu As ucMenuItem) As T
        Dialogs.Click(menu.lblMenuItem)
        Dialogs.Pump(1500)
        Return main.pnlMainContainer.Controls.OfType(Of T)().Single()
    End Function

    ''' <summary>The rows of a list as text, one line per row: its cells joined by "|".</summary>
    Private Shared Function Rows(lv As ListView) As List(Of String)
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(li) String.Join("|", li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    Private Shared Function Row(lv As ListView, strText As String) As ListViewItem
        Return lv.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strText))
    End Function

    ''' <summary>Selects a tab of a list and waits for its loader (a background worker) to finish.</summary>
    Private Shared Sub Reload(tab As TabControl, page As TabPage, worker As ComponentModel.BackgroundWorker)
        If tab.SelectedTab IsNot page Then tab.SelectedTab = page
        Dialogs.Pump(300)
        While worker.IsBusy
            Dialogs.Pump(100)
        End While
        Dialogs.Pump(200)
    End Sub

    Private Shared Sub AddProductFromList(list As ucProductList, seen As List(Of String), strName As String, intPrice As Integer)
        WithDialog(Of frmProductAdd)(seen,
            Sub(f)
                f.txtProductName.Text = strName
                f.txtProductPrice.SetMoneyValue = intPrice
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAdd))
    End Sub

    <Fact>
    Public Sub ProductsAddedStockReceivedAndSold()
        Session.SignIn()
        Dim strA As String = "샴푸-" & strTag, strB As String = "린스-" & strTag, strAgent As String = "미용상사-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using

        ' Two products, then one with no name: the add window's own message, and it stays open.
        AddProductFromList(list, seen, strA, 15000)
        AddProductFromList(list, seen, strB, 9000)
        Dim names As List(Of String) = Rows(list.lvProduct)
        Assert.Contains(names, Function(r) r.Contains(strA))
        Assert.Contains(names, Function(r) r.Contains(strB))

        ' 예약 설정 on the first product: its own name and price, then what it saves read back.
        Dim opened As New List(Of String)
        For Each intPass As Integer In {1, 2}
            Row(list.lvProduct, strA).Selected = True
            Dialogs.Pump(100)
            WithDialog(Of frmProductModifyOutReserve)(seen,
                Sub(f)
                    opened.Add(String.Join("|", f.txtProductName.Text, f.txtProductPrice.Text, f.txtOutProductName.Text, f.txtProductPriceSale.GetMoneyValue, f.cboRunTimeMinute.Text))
                    f.txtOutProductName.Text = "예약샴푸-" & strTag
                    f.txtProductPriceSale.SetMoneyValue = 12000
                    f.cboRunTimeMinute.SelectedIndex = 3
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnProductModifyReserve))
        Next
        Assert.Equal({strA & "|15,000원|" & strA & "|0|없음", strA & "|15,000원|예약샴푸-" & strTag & "|12000|30분"}, opened)

        Dim frmEmpty As New frmProductAdd(0)
        Using dialogs As New Dialogs()
            frmEmpty.Show()
            Dialogs.Pump(200)
            Dialogs.Click(frmEmpty.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품명을 입력하여 주세요"))
            ' The first product's name again: refused as taken.
            frmEmpty.txtProductName.Text = strA
            frmEmpty.txtProductPrice.SetMoneyValue = 1000
            Dialogs.Click(frmEmpty.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이미 등록된 상품명입니다"))
        End Using
        Assert.NotEqual(DialogResult.OK, frmEmpty.DialogResult)
        frmEmpty.Dispose()

        ' A supplier, from the supplier tab.
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        WithDialog(Of frmAgentAdd)(seen,
            Sub(f)
                f.txtAgentTitle.Text = strAgent
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnAgentAdd))
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        Assert.Contains(Rows(list.lvAgent), Function(r) r.Contains(strAgent))

        ' Five of the first product received from that supplier (the stock tab's stock-in).
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Row(list.lvProductStock, strA).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductStockAdd)(seen,
            Sub(f)
                f.cboAgentDiv.SelectedItem = f.cboAgentDiv.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = strAgent)
                f.txtProductCount.Text = "5"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductStockStockIn))
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Assert.Equal("5", Row(list.lvProductStock, strA).SubItems(6).Text)

        ' The product set to take member sales off its stock (its stock window), then one sold to a
        ' member through the sale window: the count falls to 4.
        Row(list.lvProductStock, strA).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductModify)(seen,
            Sub(f)
                f.chkAutoStockOutTF.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductStockProductModify))
        Dim intMemberKey As Integer
        Using New Dialogs()
            Dim frmMember As New frmMemberAddSimple(0)
            frmMember.Show()
            Dialogs.Pump(200)
            frmMember.txtMemberName.Text = "재고회원-" & strTag
            Dialogs.Click(frmMember.btnOk)
            Dialogs.Pump(200)
            intMemberKey = CInt(frmMember.fnGetMemberKey())
            frmMember.Dispose()
        End Using
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        sale.Show()
        Dialogs.Pump(500)
        Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strA).txtProductTitle)
        Using dialogs As New Dialogs()
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        End Using
        sale.Dispose()
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Dialogs.Click(list.btnProductStockRefresh)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Assert.Equal("4", Row(list.lvProductStock, strA).SubItems(6).Text)
        Assert.Equal("0", Row(list.lvProductStock, strB).SubItems(6).Text)
        main.Dispose()
    End Sub

    ''' <summary>Asks the stock tab (입출고 현황) again, once its loader is idle, and answers its rows.</summary>
    Private Shared Function StockRows(list As ucProductList) As List(Of ListViewItem)
        Reload(list.TabControl1, list.tabStock, list.BackgroundWorker1)
        Dialogs.Click(list.btnStockRefresh)
        Reload(list.TabControl1, list.tabStock, list.BackgroundWorker1)
        Return list.lvStock.Items.Cast(Of ListViewItem)().ToList()
    End Function

    ''' <summary>The stock tab's row of a product with the given count (its cells 3 and 7).</summary>
    Private Shared Function StockRow(list As ucProductList, strProduct As String, strCount As String) As ListViewItem
        Return StockRows(list).Single(Function(li) li.SubItems(3).Text = strProduct AndAlso li.SubItems(7).Text = strCount)
    End Function

    ''' <summary>Stock taken in or out through frmProductStockAdd, opened from the products' stock tab.</summary>
    Private Shared Sub StockFromList(list As ucProductList, seen As List(Of String), strProduct As String, blnIn As Boolean, intCount As Integer, Optional strAgent As String = Nothing, Optional intDaysAgo As Integer = 0, Optional blnPaid As Boolean = True)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Dialogs.Click(list.btnProductStockRefresh)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Row(list.lvProductStock, strProduct).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductStockAdd)(seen,
            Sub(f)
                If strAgent IsNot Nothing Then f.cboAgentDiv.SelectedItem = f.cboAgentDiv.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = strAgent)
                f.dtpStockDate.Value = Today.AddDays(-intDaysAgo)
                f.chkTaxFreeTF.Checked = True
                f.chkPayTF.Checked = blnPaid
                f.txtProductCount.Text = intCount.ToString()
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(If(blnIn, list.btnProductStockStockIn, list.btnProductStockStockOut)))
    End Sub

    ''' <summary>
    ''' Stock in and out: 20 in at 8,000 and 5 out of one product, 3 in of another, 10 in of
    ''' the first dated 40 days back. 입출고 현황 lists this week's rows with their supplier, product
    ''' and current stock, narrowed by type and keyword; a memo changed keeps the entry's stock after;
    ''' the old entry removed with its stock restored takes its 10 off; the product's own list shows
    ''' the total with its VAT once (160,000).
    ''' </summary>
    <Fact>
    Public Sub StockInOutEditedRemovedAndListed()
        Session.SignIn()
        Dim strA As String = "염색약-" & strTag, strB As String = "헤어핀-" & strTag, strAgent As String = "도매상-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        WithDialog(Of frmProductAdd)(seen,
            Sub(f)
                f.txtProductName.Text = strA
                f.txtProductPrice.SetMoneyValue = 15000
                f.txtProductPriceIn.SetMoneyValue = 8000
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAdd))
        AddProductFromList(list, seen, strB, 3000)
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        WithDialog(Of frmAgentAdd)(seen,
            Sub(f)
                f.txtAgentTitle.Text = strAgent
                f.rdoAgentType0.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnAgentAdd))
        ' The supplier list's keyword: one nothing holds leaves the supplier out. Its type (issue
        ' 45): 매출처 leaves this purchase-only supplier out, 매입처 lists it.
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        For Each pick In {("zzz", 0, False), ("", 1, False), ("", 2, True)}
            list.txtAgentKeyword.Text = pick.Item1
            list.cboAgentType.SelectedIndex = pick.Item2
            Dialogs.Click(list.btnAgentKeyword)
            Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
            Assert.Equal(pick.Item3, Rows(list.lvAgent).Any(Function(r) r.Contains(strAgent)))
        Next

        StockFromList(list, seen, strA, True, 20, strAgent)
        StockFromList(list, seen, strA, False, 5)
        StockFromList(list, seen, strB, True, 3)
        StockFromList(list, seen, strA, True, 10, intDaysAgo:=40)

        ' This week: the entry 40 days back is left out; joined names, current stock and the total.
        list.dtpStockDate.fnSetStartDate = Today.AddDays(-7)
        list.dtpStockDate.fnSetEndDate = Today
        Assert.Equal(3, StockRows(list).Count)
        Dim rowIn As ListViewItem = StockRow(list, strA, "20")
        Assert.Equal({strAgent, strA, "20", "25", "8,000", "160,000"}, {2, 3, 8, 9, 10, 11}.Select(Function(i) rowIn.SubItems(i).Text).ToArray())
        ' Out only; a keyword; a keyword nothing holds.
        list.cboStockDiv.SelectedIndex = 2
        Assert.Equal({"5"}, StockRows(list).Select(Function(li) li.SubItems(7).Text).ToArray())
        list.cboStockDiv.SelectedIndex = 0
        list.txtStockKeyword.Text = strA
        Assert.Equal({"20", "5"}, StockRows(list).Select(Function(li) li.SubItems(7).Text).OrderByDescending(Function(t) CInt(t)).ToArray())
        list.txtStockKeyword.Text = "zzz"
        Assert.Empty(StockRows(list))
        list.txtStockKeyword.Text = ""

        ' The out entry's memo changed: its stock after stays 15.
        StockRow(list, strA, "5").Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductStockAdd)(seen,
            Sub(f)
                f.txtEtcMemo.Text = "메모만 수정"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnStockModify))
        Assert.Equal({"15", "메모만 수정"}, {8, 19}.Select(Function(i) StockRow(list, strA, "5").SubItems(i).Text).ToArray())

        ' The entry 40 days back removed, stock restored (both questions Yes): 25 falls to 15.
        list.dtpStockDate.fnSetStartDate = Today.AddDays(-60)
        StockRow(list, strA, "10").Selected = True
        Dialogs.Pump(100)
        Using New Dialogs(DialogResult.Yes)
            Dialogs.Click(list.btnStockRemove)
            Dialogs.Pump(500)
        End Using
        Assert.Equal(3, StockRows(list).Count)
        Assert.Equal("15", StockRow(list, strA, "20").SubItems(9).Text)

        ' The product's own stock list: the total of 20 × 8,000 with its VAT once.
        StockRow(list, strA, "20").Selected = True
        Dialogs.Pump(100)
        Dialogs.Click(list.btnStockProductDetail)
        Dialogs.Pump(500)
        Dim info As frmProductInfo = Application.OpenForms.OfType(Of frmProductInfo)().Single()
        Reload(info.TabControl1, info.tabProductStock, info.BackgroundWorker1)
        Dim infoIn As ListViewItem = info.lvProductStock.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems(4).Text = "20")
        Assert.Equal({"8,000", "160,000", "14,545"}, {6, 7, 8}.Select(Function(i) infoIn.SubItems(i).Text).ToArray())
        Assert.Equal(2, info.lvProductStock.Items.Count)
        info.Dispose()

        ' Two stock counts of 15 from the stock tab; the product's count list by a memo's keyword.
        For Each strMemo As String In {"정기실사", "수시점검"}
            Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
            Dialogs.Click(list.btnProductStockRefresh)
            Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
            Row(list.lvProductStock, strA).Selected = True
            Dialogs.Pump(100)
            WithDialog(Of frmProductRealStockAdd)(seen,
                Sub(f)
                    f.txtRealStockCount.SetMoneyValue = 15
                    f.txtRealEtcMemo.Text = strMemo
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnProductStockStockCheck))
        Next
        StockRow(list, strA, "20").Selected = True
        Dialogs.Pump(100)
        Dialogs.Click(list.btnStockProductDetail)
        Dialogs.Pump(500)
        info = Application.OpenForms.OfType(Of frmProductInfo)().Single()
        info.txtStockRealKeyword.Text = "정기"
        Reload(info.TabControl1, info.tabStockReal, info.BackgroundWorker1)
        Assert.Equal({"정기실사"}, info.lvStockReal.Items.Cast(Of ListViewItem)().Select(Function(li) li.SubItems(li.SubItems.Count - 1).Text).ToArray())
        info.Dispose()

        ' The 입고 total in thousands is rounded once, not per row: two 입고 of 1,400 show 3천원.
        Dim strC As String = "빗-" & strTag
        WithDialog(Of frmProductAdd)(seen,
            Sub(f)
                f.txtProductName.Text = strC
                f.txtProductPrice.SetMoneyValue = 3000
                f.txtProductPriceIn.SetMoneyValue = 1400
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAdd))
        StockFromList(list, seen, strC, True, 1)
        StockFromList(list, seen, strC, True, 1)
        list.txtStockKeyword.Text = strC
        Assert.Equal(2, StockRows(list).Count)
        Assert.Contains("입고 2건   |   합계 3천원", list.stStock.Text)
        main.Dispose()
    End Sub

    ''' <summary>
    ''' A 입고 of 2 at a price typed in (7,000, the product's being 8,000), reopened: its tax switch
    ''' turned off and on again keeps the entry's own price, 14,000 with VAT 1,273.
    ''' </summary>
    <Fact>
    Public Sub StockEntryReopenedKeepsItsOwnPrice()
        Session.SignIn()
        Dim strP As String = "샴푸-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        WithDialog(Of frmProductAdd)(seen,
            Sub(f)
                f.txtProductName.Text = strP
                f.txtProductPrice.SetMoneyValue = 15000
                f.txtProductPriceIn.SetMoneyValue = 8000
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAdd))
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Dialogs.Click(list.btnProductStockRefresh)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Row(list.lvProductStock, strP).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductStockAdd)(seen,
            Sub(f)
                f.chkTaxFreeTF.Checked = True
                f.chkPriceInputTF.Checked = True
                f.txtProductCount.Text = "2"
                f.txtPriceOne.SetMoneyValue = 7000
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductStockStockIn))
        StockRow(list, strP, "2").Selected = True
        Dialogs.Pump(100)
        Dim prices As String() = Nothing
        WithDialog(Of frmProductStockAdd)(seen,
            Sub(f)
                f.chkTaxFreeTF.Checked = False
                f.chkTaxFreeTF.Checked = True
                prices = {f.txtPriceOne.Text, f.txtPriceSum.Text, f.txtPriceVat.Text}
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Dialogs.Click(list.btnStockModify))
        Assert.Equal({"7,000", "12,727", "1,273"}, prices)
        main.Dispose()
    End Sub

    ''' <summary>
    ''' A taxed product of 11,000 scanned twice into a supplier's 입고 window: one row of 2 whose
    ''' 22,000 is split as the product's own stock window splits it, 20,000 and VAT 2,000.
    ''' </summary>
    <Fact>
    Public Sub AgentStockScannedTwiceSplitsItsVat()
        Session.SignIn()
        Dim strCode As String = "88" & New Random().Next(100000, 999999).ToString()
        DBCONN.fnGetExecProcScalar(0, "CS_USER_PRODUCT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ProductKey", 0),
                                   New SqlClient.SqlParameter("@ProductName", "스캔품목-" & strTag), New SqlClient.SqlParameter("@ProductPrice", 11000),
                                   New SqlClient.SqlParameter("@ProductPriceIn", 11000), New SqlClient.SqlParameter("@TaxFreeTF", True),
                                   New SqlClient.SqlParameter("@BarCode", strCode), New SqlClient.SqlParameter("@UseTF", True))
        Dim intAgentKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_AGENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@AgentKey", 0), New SqlClient.SqlParameter("@AgentTitle", "스캔상사-" & strTag), New SqlClient.SqlParameter("@AgentType", 0)))
        Dim onKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim frm As New frmAgentStockAdd(intAgentKey)
        frm.Show()
        Dialogs.Pump(300)
        ' The scan window stays open for more scans; it is closed once both are typed.
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     Dim scan As frmProductSearchBarcode = Application.OpenForms.OfType(Of frmProductSearchBarcode)().FirstOrDefault(Function(f) f.Visible)
                                     If scan Is Nothing Then Exit Sub
                                     tmr.Stop()
                                     For Each c As Char In strCode & vbCr & strCode & vbCr
                                         onKeyPress.Invoke(scan, {New KeyPressEventArgs(c)})
                                     Next
                                     scan.DialogResult = DialogResult.Cancel
                                 End Sub
            tmr.Start()
            Dialogs.Click(frm.btnBarCode)
        End Using
        Dim li As ListViewItem = frm.lvProductStock.Items.Cast(Of ListViewItem)().Single()
        Assert.Equal({"2", "20,000", "2,000"}, {frm.chCount, frm.chPriceSum, frm.chPriceVat}.Select(Function(ch) li.SubItems(ch.Index).Text).ToArray())
        frm.Dispose()
    End Sub

    ''' <summary>The product group list counts each group's products (2 and 1).</summary>
    <Fact>
    Public Sub ProductGroupsCountTheirProducts()
        Session.SignIn()
        Dim strG1 As String = "염모-" & strTag, strG2 As String = "소품-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        For Each strGroup As String In {strG1, strG2}
            WithDialog(Of frmProductGroupAdd)(seen,
                Sub(f)
                    f.txtGroupName.Text = strGroup
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnProductGroupAdd))
        Next
        For Each item In {(strG1, "A"), (strG1, "B"), (strG2, "C")}
            WithDialog(Of frmProductAdd)(seen,
                Sub(f)
                    f.txtProductName.Text = item.Item2 & "-" & strTag
                    f.cboProductGroup.SelectedItem = f.cboProductGroup.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = item.Item1)
                    f.txtProductPrice.SetMoneyValue = 1000
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnProductAdd))
        Next
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        Reload(list.TabControl1, list.tabProduct, list.BackgroundWorker1)
        Assert.Equal({strG1 & "|2", strG2 & "|1"}, Rows(list.lvProductGroup).Where(Function(r) r.Contains(strTag)).ToArray())
        main.Dispose()
    End Sub

    ''' <summary>
    ''' BaroERP: signed in with an ID and password, the service isn't reached; the window
    ''' ends in its own message with no accounts, its processing panel gone, so it can be closed.
    ''' </summary>
    <Fact>
    Public Sub BaroErpUnreachableEndsInTheWindowsMessage()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim frm As New frmBankingAddBaroErp()
        Using New Dialogs()
            frm.Show()
            Dialogs.Pump(300)
        End Using
        WithDialog(Of RiverControl.frmBaroErpLogin)(seen,
            Sub(f)
                Dim fields As List(Of TextBox) = f.Controls.OfType(Of TextBox)().ToList()
                fields(0).Text = "baro-id"
                fields(1).Text = "baro-pw"
                DirectCast(f.AcceptButton, Button).PerformClick()
            End Sub,
            Sub() Dialogs.Click(frm.btnBaroErpLogin))
        Dialogs.Pump(500)
        Assert.Contains(seen, Function(s) s.Contains("유효한 계좌 정보가 없습니다"))
        Assert.False(frm.pnlProcessing.Visible)
        Assert.True(frm.btnCancel.Visible AndAlso frm.btnCancel.Enabled)
        Assert.False(frm.btnTranCheck.Enabled)
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' 통장 내역: three entries, one dated 40 days back. This
    ''' month's list leaves that one out, shows the bank's name, narrows by keyword, and the bank
    ''' total counts and sums this month's two (30,000 in and 500,000 out).
    ''' </summary>
    <Fact>
    Public Sub BankingListedByMonthKeywordAndBank()
        Session.SignIn()
        Dim strBank As String = "은행-" & strTag
        Dim seen As New List(Of String)
        Using New Dialogs()
            Dim frmBank As New frmConfigBankAdd(0)
            frmBank.Show()
            Dialogs.Pump(300)
            frmBank.cboBankSmsKey.SelectedIndex = 1
            frmBank.txtBankName.Text = strBank
            Dialogs.Click(frmBank.btnOk)
            Dialogs.Pump(300)
            frmBank.Dispose()
        End Using
        Dim main As New frmMainMdi5()
        Dim list As ucPaymentList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucPaymentList)(main, main.btnPayment)
        End Using
        Reload(list.TabControl1, list.tabBanking, list.BackgroundWorker1)
        For Each entry In {("임대료-" & strTag, False, 500000, 0), ("매출입금-" & strTag, True, 30000, 0), ("지난달-" & strTag, True, 10000, 40)}
            WithDialog(Of frmBankingAdd)(seen,
                Sub(f)
                    f.cboBankingBank.SelectedItem = f.cboBankingBank.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = strBank)
                    f.rdoAccountType.Checked = entry.Item2
                    f.dtpBankingDate.Value = Today.AddDays(-entry.Item4)
                    f.txtBankingUserName.Text = "홍길동"
                    f.txtBankingDetail.Text = entry.Item1
                    If entry.Item2 Then f.txtPriceIn.SetMoneyValue = entry.Item3 Else f.txtPriceOut.SetMoneyValue = entry.Item3
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnBankingAdd))
            Reload(list.TabControl1, list.tabBanking, list.BackgroundWorker1)
        Next

        list.dtpBankingDate.fnSetStartDate = New Date(Today.Year, Today.Month, 1)
        list.dtpBankingDate.fnSetEndDate = Today
        Dim mine As Func(Of List(Of String)) =
            Function()
                Reload(list.TabControl1, list.tabBanking, list.BackgroundWorker1)
                Dialogs.Click(list.btnBankingRefresh)
                Reload(list.TabControl1, list.tabBanking, list.BackgroundWorker1)
                Return Rows(list.lvPaymentBanking).Where(Function(r) r.Contains(strTag)).ToList()
            End Function
        Dim month As List(Of String) = mine()
        Assert.Equal(2, month.Count)
        Assert.All(month, Sub(r) Assert.Equal(strBank, r.Split("|"c)(1)))
        Assert.Contains(strBank & "|2|530,000", Rows(list.lvPaymentBankingStatus))
        list.txtBankingKeyword.Text = "임대료-" & strTag
        Assert.Equal({"500,000"}, mine().Select(Function(r) r.Split("|"c)(5)).ToArray())
        main.Dispose()
    End Sub

    ''' <summary>
    ''' 통장 거래 등록: an amount typed as 입금, the switch then turned to 출금 and the
    ''' 출금 amount typed, is stored as that 출금 alone.
    ''' </summary>
    <Fact>
    Public Sub BankingEntrySwitchedToWithdrawalStoresOnlyTheWithdrawal()
        Session.SignIn()
        Dim strBank As String = "은행전환-" & strTag
        Using New Dialogs()
            Dim frmBank As New frmConfigBankAdd(0)
            frmBank.Show()
            Dialogs.Pump(300)
            frmBank.cboBankSmsKey.SelectedIndex = 1
            frmBank.txtBankName.Text = strBank
            Dialogs.Click(frmBank.btnOk)
            Dialogs.Pump(300)
            frmBank.Dispose()
        End Using
        Dim seen As New List(Of String)
        Using New Dialogs()
            Dim entry As New frmBankingAdd(0)
            entry.Show()
            Dialogs.Pump(300)
            entry.cboBankingBank.SelectedItem = entry.cboBankingBank.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = strBank)
            entry.txtBankingUserName.Text = "홍길동"
            entry.txtBankingDetail.Text = "전환-" & strTag
            entry.rdoAccountType.Checked = True
            entry.txtPriceIn.SetMoneyValue = 30000
            entry.rdoAccountType.Checked = False
            entry.txtPriceOut.SetMoneyValue = 20000
            Dialogs.Click(entry.btnOk)
            Dialogs.Pump(300)
            entry.Dispose()
        End Using
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_BANKING_SELECT_LIST", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@SearchKeyword", "전환-" & strTag))
        Dim row As DataRow = Assert.Single(dt.Rows.Cast(Of DataRow)())
        Assert.Equal({0, 20000}, {CInt(row("PriceIn")), CInt(row("PriceOut"))})
    End Sub

    ''' <summary>The standards list's edit window opens on the standard picked, the first of two.</summary>
    <Fact>
    Public Sub StandardEditedIsTheOnePicked()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim frmList As New frmProductStdList()
        Using New Dialogs()
            frmList.Show()
            Dialogs.Pump(300)
        End Using
        For Each strStd As String In {"500ml-" & strTag, "1L-" & strTag}
            WithDialog(Of frmProductStdAdd)(seen,
                Sub(f)
                    f.txtStdName.Text = strStd
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(frmList.btnStdAdd))
        Next
        Row(frmList.lvProductStd, "500ml-" & strTag).Selected = True
        Dialogs.Pump(100)
        Dim strShown As String = Nothing
        WithDialog(Of frmProductStdAdd)(seen,
            Sub(f)
                strShown = f.txtStdName.Text
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Dialogs.Click(frmList.btnStdModify))
        Assert.Equal("500ml-" & strTag, strShown)
        frmList.Dispose()
    End Sub

    ''' <summary>
    ''' A set product made of two products (2 and 1 of them) from the product list: the set's list
    ''' shows both with their counts.
    ''' </summary>
    <Fact>
    Public Sub SetProductListsItsParts()
        Session.SignIn()
        Dim strA As String = "트리트먼트-" & strTag, strB As String = "빗-" & strTag, strSet As String = "선물세트-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strA, 10000)
        AddProductFromList(list, seen, strB, 5000)
        WithDialog(Of frmProductAddSet)(seen,
            Sub(f)
                f.txtProductName.Text = strSet
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAddSet))
        Dim strPay As String = ""
        For Each item In {(strA, 2), (strB, 1)}
            Row(list.lvProduct, strSet).Selected = True
            Dialogs.Pump(300)
            WithDialog(Of frmProductSetProductAdd)(seen,
                Sub(f)
                    f.cboSetProduct.SelectedItem = f.cboSetProduct.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = item.Item1)
                    If item.Item1 = strA Then
                        ' A discount given before the count is lowered stays within the lowered total.
                        f.txtSetProductCount.Text = "3"
                        f.txtSetProductSale.Text = "25000"
                        f.txtSetProductCount.Text = "2"
                        strPay = f.txtSetProductPay.Text
                        f.txtSetProductSale.Text = "0"
                    End If
                    f.txtSetProductCount.Text = item.Item2.ToString()
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnOptionAdd))
        Next
        Assert.Equal("0", strPay)
        Row(list.lvProduct, strSet).Selected = True
        Dialogs.Pump(300)
        Assert.Equal({strA & "|2", strB & "|1"}, Rows(list.lvOption).Select(Function(r) String.Join("|", r.Split("|"c).Take(2))).ToArray())
        main.Dispose()
    End Sub

    Private Shared Sub AddStaffFromList(list As ucStaffList, seen As List(Of String), strName As String)
        WithDialog(Of frmStaffAdd)(seen,
            Sub(f)
                f.txtLoginName.Text = strName
                f.chkUseTF.Checked = False
                f.chkMobileTF.Checked = False
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnStaffAdd))
    End Sub

    Private Shared Sub WaitList(list As ucStaffList)
        Dialogs.Pump(300)
        While list.BackgroundWorkerList.IsBusy
            Dialogs.Pump(100)
        End While
        Dialogs.Pump(300)
    End Sub

    <Fact>
    Public Sub StaffAddedAttendanceAndHolidayAccepted()
        Session.SignIn()
        Dim strA As String = "김직원-" & strTag, strB As String = "이직원-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucStaffList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucStaffList)(main, main.btnStaff)
        End Using
        WaitList(list)

        ' Two staff members (no sign-in of their own), seen in the staff list.
        AddStaffFromList(list, seen, strA)
        AddStaffFromList(list, seen, strB)
        WaitList(list)
        Assert.Contains(seen, Function(s) s.Contains("새로운 직원이 등록되었습니다"))
        Dim names As List(Of String) = Rows(list.lvStaff)
        Assert.Contains(names, Function(r) r.Contains(strA))
        Assert.Contains(names, Function(r) r.Contains(strB))

        ' An attendance for the first, recorded from the attendance tab, seen in its list.
        list.TabControl1.SelectedTab = list.tabStaffAttend
        Row(list.lvStaff, strA).Selected = True
        Dialogs.Pump(500)
        WithDialog(Of frmStaffAttendAdd)(seen,
            Sub(f)
                f.txtAttendResult.Text = "정상 출근-" & strTag
                f.chkAsk1No.Checked = True
                f.chkAsk2No.Checked = True
                f.chkAsk3No.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnStaffAttend))
        Dialogs.Pump(500)
        Assert.Contains(Rows(list.lvStaffAttend), Function(r) r.Contains("정상 출근-" & strTag))
        ' On first view the tab shows the list its switch (목록) names, not the calendar.
        Assert.True(list.lvStaffAttend.Visible AndAlso Not list.calStaffAttend.Visible, "the attendance tab shows its calendar under 목록")

        ' A holiday the owner enters from the staff list (a request until accepted), then accepted on the holiday tab.
        Row(list.lvStaff, strA).Selected = True
        Dialogs.Pump(300)
        WithDialog(Of frmStaffHolidayAdd)(seen,
            Sub(f)
                f.chkHolidayDiv1.Checked = True
                f.txtUseDays.Text = "1"
                f.txtUseReason.Text = "가족 행사-" & strTag
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnStaffHoliday))
        list.TabControl1.SelectedTab = list.tabStaffHoliday
        Dialogs.Pump(500)
        Dim holiday As ListViewItem = Row(list.lvStaffHoliday, "가족 행사-" & strTag)
        Assert.Contains(holiday.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = "신청")
        holiday.Selected = True
        Dialogs.Pump(200)
        Using New Dialogs()
            Dialogs.Click(list.btnStaffHolidayAccept)
            Dialogs.Pump(500)
        End Using
        ' Right after that reload nothing is selected: 승인 and 반려 ask for a row and
        ' write no error report.
        Dim lngReports As Long = MainWindowTests.fnReportLength()
        Using dialogs As New Dialogs()
            Dialogs.Click(list.btnStaffHolidayAccept)
            Dialogs.Click(list.btnStaffHolidayDeny)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("승인할 휴가 내역을 선택하여 주세요."))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("반려할 휴가 내역을 선택하여 주세요."))
        End Using
        Assert.Equal("", MainWindowTests.fnReportsSince(lngReports))
        holiday = Row(list.lvStaffHoliday, "가족 행사-" & strTag)
        Assert.Contains(holiday.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = "승인")

        ' An accepted holiday can't be accepted again: the list's own message.
        holiday.Selected = True
        Dialogs.Pump(200)
        Using dialogs As New Dialogs()
            Dialogs.Click(list.btnStaffHolidayAccept)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("신청 상태에서만 승인을 할 수 있습니다"))
        End Using

        ' The holiday window counts the accepted day as used; the pay window (급여 지급)
        ' opens with both, and a base pay typed into a row gives its totals.
        Row(list.lvStaff, strA).Selected = True
        Dialogs.Pump(300)
        Dim strUsed As String = Nothing, strPay As String = Nothing
        WithDialog(Of frmStaffHolidayAdd)(seen,
            Sub(f)
                strUsed = f.txtHolidayInfo.Text
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Dialogs.Click(list.btnStaffHoliday))
        Assert.StartsWith("1 / ", strUsed)
        WithDialog(Of frmStaffPayAdd)(seen,
            Sub(f)
                Dim pay As DataGridViewRow = f.DataGrid1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("LoginName").Value.ToString() = strA)
                pay.Cells("SalaryBase").Value = 2000000
                strPay = f.DataGrid1.Rows.Count & "|" & pay.Cells("SalaryAllowance").FormattedValue & "|" & pay.Cells("SalaryRealPay").FormattedValue
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Dialogs.Click(list.btnStaffPayAdd))
        Assert.Equal("2|2,000,000|2,000,000", strPay)

        ' The second retired: the list (재직 by default) leaves them out, 퇴사 lists them alone.
        Dim intB As Integer = CInt(RcCode.fnCtype(Row(list.lvStaff, strB).Tag).fnCode("LoginKey"))
        Using New Dialogs()
            Dim edit As New frmStaffAdd(intB)
            edit.Show()
            Dialogs.Pump(500)
            edit.chkEndTF.Checked = True
            Dialogs.Click(edit.btnOk)
            Dialogs.Pump(300)
            edit.Dispose()
        End Using
        Dialogs.Click(list.btnKeywordSearch)
        WaitList(list)
        Assert.DoesNotContain(Rows(list.lvStaff), Function(r) r.Contains(strB))
        list.cboStaffStatus.SelectedIndex = 2
        Dialogs.Click(list.btnKeywordSearch)
        WaitList(list)
        Assert.Contains(Rows(list.lvStaff), Function(r) r.Contains(strB))
        Assert.DoesNotContain(Rows(list.lvStaff), Function(r) r.Contains(strA))

        ' The retired one removed: the list empties and its count follows; the first stays.
        Row(list.lvStaff, strB).Selected = True
        Dialogs.Pump(300)
        Using New Dialogs()
            Dialogs.Click(list.btnStaffRemove)
            WaitList(list)
        End Using
        Assert.Empty(Rows(list.lvStaff))
        Assert.Equal("0명", list.txtMemberCount.Text)
        list.cboStaffStatus.SelectedIndex = 1
        Dialogs.Click(list.btnKeywordSearch)
        WaitList(list)
        Assert.Contains(Rows(list.lvStaff), Function(r) r.Contains(strA))
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Two staff members with sign-ins of their own: one signs in through the login window and gets
    ''' the menus ticked for them, not the other's nor the owner's, after an edit that left the
    ''' password boxes blank; a wrong password is refused, and the password check before a removal
    ''' takes theirs.
    ''' </summary>
    <Fact>
    Public Sub StaffMemberSignsInWithOwnPermissions()
        Session.SignIn()
        Dim strIdP As String = "park" & strTag, strIdL As String = "lee" & strTag
        Using New Dialogs()
            For Each strId As String In {strIdP, strIdL}
                Dim add As New frmStaffAdd()
                add.Show()
                Dialogs.Pump(300)
                add.txtLoginName.Text = strId
                add.chkUseTF.Checked = True
                add.txtLoginId.Text = strId
                Dialogs.Click(add.btnDupliCheck)
                add.txtLoginPwd.Text = "pw" & strId
                add.txtLoginPwd2.Text = "pw" & strId
                add.chkMenuStatusTF.Checked = (strId = strIdL)
                add.chkMenuProductTF.Checked = (strId = strIdP)
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(300)
                Assert.Equal(DialogResult.OK, add.DialogResult)
                add.Dispose()
            Next
        End Using
        Dim dtStaff As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_USER_LOGINUSER_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Dim intP As Integer = CInt(dtStaff.Select("LoginName = '" & strIdP & "'").Single()("LoginKey"))

        ' Park's details saved again with the password boxes left blank.
        Using New Dialogs()
            Dim edit As New frmStaffAdd(intP)
            edit.Show()
            Dialogs.Pump(500)
            Dialogs.Click(edit.btnOk)
            Dialogs.Pump(300)
            Assert.Equal(DialogResult.OK, edit.DialogResult)
            edit.Dispose()
        End Using

        Using dialogs As New Dialogs()
            Session.fnLogin(strIdP, "wrong-pw").Dispose()
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("일치하는 정보가 없습니다"))
            Session.fnLogin(strIdP, "pw" & strIdP).Dispose()
        End Using
        Assert.Equal(ServerFixture.UserKey, VARS.VARS_LOGIN_USER_KEY)
        Assert.Equal(intP, VARS.VARS_LOGIN_LOGINUSER_KEY)
        ' Shown and stored under the staff member's own name, not the owner's.
        Assert.Equal(strIdP, VARS.VARS_LOGIN_USER_NAME)
        Assert.False(VARS_MENUUSE.VARS_ADMIN_PERMIT_TF)
        Assert.True(VARS_MENUUSE.VARS_MENU_PRODUCT_TF)
        Assert.False(VARS_MENUUSE.VARS_MENU_STATUS_TF)

        ' The password check before a removal takes the staff member's own password, not the owner's.
        For Each strPwd As String In {ServerFixture.UserPwd, "pw" & strIdP}
            Dim confirm As New frmUserPwdConfirm()
            Using New Dialogs()
                confirm.Show()
                Dialogs.Pump(200)
                confirm.txtOldPwd.Text = strPwd
                Dialogs.Click(confirm.btnOk)
                Dialogs.Pump(300)
            End Using
            Assert.Equal(strPwd <> ServerFixture.UserPwd, confirm.DialogResult = DialogResult.OK)
            confirm.Dispose()
        Next
    End Sub

    ''' <summary>The staff window refuses a member with no name, and one who signs in with a short ID.</summary>
    <Fact>
    Public Sub StaffAddRefusesNoNameAndShortId()
        Session.SignIn()
        Dim frm As New frmStaffAdd()
        Using dialogs As New Dialogs()
            frm.Show()
            Dialogs.Pump(300)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이름을 입력하여 주세요"))
            frm.txtLoginName.Text = "박직원-" & strTag
            frm.chkUseTF.Checked = True
            frm.txtLoginId.Text = "abc"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("아이디는 6~14자로 입력하여 주세요"))
        End Using
        Assert.NotEqual(DialogResult.OK, frm.DialogResult)
        Assert.True(frm.btnOk.Enabled)
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' A staff member's working hours taken from another's (the hours window's button, the other
    ''' picked in the staff search window) are saved as the first's, and the other's stay their own.
    ''' </summary>
    <Fact>
    Public Sub WorkingHoursTakenFromAnotherStaffMember()
        Session.SignIn()
        Dim strA As String = "정직원-" & strTag, strB As String = "최직원-" & strTag
        Using ans As New ReserveTests.Answers()
            For Each strName As String In {strA, strB}
                Dim add As New frmStaffAdd()
                add.Show()
                Dialogs.Pump(300)
                add.txtLoginName.Text = strName
                add.chkUseTF.Checked = False
                add.chkMobileTF.Checked = False
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(300)
                add.Dispose()
            Next
            Dim dtStaff As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_USER_LOGINUSER_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            Dim intA As Integer = CInt(dtStaff.Select("LoginName = '" & strA & "'").Single()("LoginKey"))
            Dim intB As Integer = CInt(dtStaff.Select("LoginName = '" & strB & "'").Single()("LoginKey"))

            ' The first's hours: Monday from 10:30.
            Dim ruleA As New frmStaffAttendRule(intA)
            ruleA.Show()
            Dialogs.Pump(300)
            ruleA.dtpMonStart.Value = New Date(2020, 1, 1, 10, 30, 0)
            Dialogs.Click(ruleA.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(ans.Seen, Function(s) s.Contains("근무 시간이 변경되었습니다."))
            ruleA.Dispose()

            ans.Fill(GetType(frmStaffSearch)) = Sub(f)
                                                    Dim search As frmStaffSearch = CType(f, frmStaffSearch)
                                                    search.lvStaff.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strA).Selected = True
                                                    ReserveTests.TryShot("staffsearch")
                                                    Dialogs.Click(search.btnOk)
                                                End Sub
            Dim ruleB As New frmStaffAttendRule(intB)
            ruleB.Show()
            Dialogs.Pump(300)
            Dialogs.Click(ruleB.btnGetOtherStaff)
            Dialogs.Pump(500)
            Assert.Contains(ans.Seen, Function(s) s.Contains(strA & " 직원의 근무시간 설정을 가져옵니다."))
            Assert.Equal("10:30", ruleB.dtpMonStart.Value.ToString("HH:mm"))
            Dialogs.Click(ruleB.btnOk)
            Dialogs.Pump(300)
            ruleB.Dispose()

            For Each intKey As Integer In {intA, intB}
                Dim dtRule As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_LOGINUSER_ATTENDRULE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@LoginKey", intKey))
                Assert.Equal("10:30", CDate(dtRule.Rows.Cast(Of DataRow)().Single()("MonStart")).ToString("HH:mm"))
            Next
        End Using
    End Sub
    ' A wheel over the staff list while 새로고침 reloads it (emptied, its rows still to come)
    ' raises no error, and the list then shows the staff member. The reload reads the filters and
    ' sets the cursor on the window's own thread: from the loader's, a control throws (and an
    ' error is reported) while the framework checks for it.
    <Fact>
    Public Sub StaffListTakesAWheelWhileItReloads()
        Session.SignIn()
        Dim strName As String = "휠직원-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucStaffList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucStaffList)(main, main.btnStaff)
        End Using
        WaitList(list)
        AddStaffFromList(list, seen, strName)
        WaitList(list)
        Dim lngReports As Long = MainWindowTests.fnReportLength()
        Dim blnCheck As Boolean = Control.CheckForIllegalCrossThreadCalls
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            Dialogs.Click(list.btnRefresh)
            ' Meanwhile the loader waits for the window to run the query and empty the list; the wheel comes next.
            Threading.Thread.Sleep(1500)
            Dim wheel As IAsyncResult = list.BeginInvoke(Sub() GetType(Control).GetMethod("OnMouseWheel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.lvStaff, {New MouseEventArgs(MouseButtons.None, 0, 10, 10, -120)}))
            WaitList(list)
            list.EndInvoke(wheel)
        Finally
            Control.CheckForIllegalCrossThreadCalls = blnCheck
        End Try
        Assert.Equal("", MainWindowTests.fnReportsSince(lngReports))
        Assert.Contains(Rows(list.lvStaff), Function(r) r.Contains(strName))
        main.Dispose()
    End Sub
    ''' <summary>직원 → 회원 관리's 판매 chart counts this month's sale by the staff member picked in the sale's method window, with its sum in thousands (전체 금액(천원)).</summary>
    <Fact>
    Public Sub StaffChartCountsTheirSale()
        Session.SignIn()
        Dim strName As String = "판매직원-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucStaffList
        Dim intMemberKey As Integer
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucStaffList)(main, main.btnStaff)
            HomeStatusTests.AddProduct("차트상품-" & strTag, 6000)
            intMemberKey = ReserveTests.fnAddMember("차트회원-" & strTag, "")
        End Using
        WaitList(list)
        AddStaffFromList(list, seen, strName)
        VARS_COMBO.fnInitDataSet()
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        sale.Show()
        Dialogs.Pump(500)
        Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = "차트상품-" & strTag).txtProductTitle)
        WithDialog(Of frmMemberPaymentAddMethod)(seen,
            Sub(f)
                ReserveTests.SelectText(f.cboPaymentUserName, strName)
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(sale.btnOk))
        Dialogs.Pump(500)
        Assert.Contains(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        sale.Dispose()
        WaitList(list)
        Row(list.lvStaff, strName).Selected = True
        list.TabControl1.SelectedTab = list.tabMember
        Dialogs.Pump(500)
        Dim fnPoints As Func(Of String, String) = Function(strSeries) String.Join(",", list.chartMemberData.Series(strSeries).Points.Select(Function(p) p.AxisLabel & "=" & p.YValues(0)))
        Assert.Equal(Today.Month & "월=1", fnPoints("Series1"))
        Assert.Equal(Today.Month & "월=6", fnPoints("Series2"))
        main.Dispose()
    End Sub
    ' The supplier list opens on its header (거래처 구분): it lists a sales-only supplier, as
    ' 매출처 does; 매입처 leaves it out.
    <Fact>
    Public Sub SupplierListHeaderListsASalesOnlySupplier()
        Session.SignIn()
        Dim strAgent As String = "소매처-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        WithDialog(Of frmAgentAdd)(seen,
            Sub(f)
                f.txtAgentTitle.Text = strAgent
                f.rdoAgentType1.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnAgentAdd))
        For Each pick In {(0, True), (1, True), (2, False)}
            list.cboAgentType.SelectedIndex = pick.Item1
            Dialogs.Click(list.btnAgentKeyword)
            Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
            Assert.Equal(pick.Item2, Rows(list.lvAgent).Any(Function(r) r.Contains(strAgent)))
        Next
        main.Dispose()
    End Sub

    ' 홈택스용 엑셀 on the stock tab (출고내역, the shop the supplier) holds the product's
    ' sale (출고) and not its purchase (입고).
    <Fact>
    Public Sub TaxExportHoldsASaleAndNotAPurchase()
        Session.SignIn()
        Dim strP As String = "세금상품-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strP, 11000)
        StockFromList(list, seen, strP, True, 20)
        StockFromList(list, seen, strP, False, 5)
        Reload(list.TabControl1, list.tabStock, list.BackgroundWorker1)
        ' The question and the save window answered Cancel: the export goes on (No alone stops it), no file.
        Using New Dialogs(DialogResult.Cancel)
            Dialogs.Click(list.btnStockTaxExcel)
            Dialogs.Pump(300)
        End Using
        Assert.Equal({"5"}, list.lvTax.Items.Cast(Of ListViewItem)().Where(Function(i) i.SubItems(23).Text = strP).Select(Function(i) i.SubItems(25).Text))
        main.Dispose()
    End Sub

    ' 상품 정보 (opened from the stock tab) lists on 재고 변동 the product's 입고 and 출고
    ' with their counts and the stock after each, and not another product's 입고.
    <Fact>
    Public Sub StockHistoryListsTheProductsOwnMovements()
        Session.SignIn()
        Dim strA As String = "이력상품-" & strTag, strB As String = "이웃상품-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strA, 5000)
        AddProductFromList(list, seen, strB, 5000)
        StockFromList(list, seen, strA, True, 20)
        StockFromList(list, seen, strA, False, 5)
        StockFromList(list, seen, strB, True, 3)
        Dialogs.Click(list.btnProductStockRefresh)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Row(list.lvProductStock, strA).Selected = True
        Dialogs.Pump(100)
        Dim before As List(Of frmProductInfo) = Application.OpenForms.OfType(Of frmProductInfo)().ToList()
        Dialogs.Click(list.btnProductStockProductDetail)
        Dim info As frmProductInfo = Application.OpenForms.OfType(Of frmProductInfo)().Except(before).Single()
        ' The lists are filled on the window's own thread: touched from the loader's thread, a
        ' control throws (and an error is reported) while the framework checks for it.
        Dim lngReports As Long = MainWindowTests.fnReportLength()
        Dim blnCheck As Boolean = Control.CheckForIllegalCrossThreadCalls
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            Reload(info.TabControl1, info.TabControl1.SelectedTab, info.BackgroundWorker1)
            Reload(info.TabControl1, info.tabStockList, info.BackgroundWorker1)
        Finally
            Control.CheckForIllegalCrossThreadCalls = blnCheck
        End Try
        Assert.Equal("", MainWindowTests.fnReportsSince(lngReports))
        Assert.Equal({"거래처|20|20", "거래처|-5|15"}, Rows(info.lvStockList).Select(Function(r) String.Join("|", r.Split("|"c)(2), r.Split("|"c)(4), r.Split("|"c)(5))).ToArray())
        info.Dispose()
        main.Dispose()
    End Sub
    ' 입출고 현황's 계산서 발행 marks the selected entry's 계산서 as 발행.
    <Fact>
    Public Sub StockTaxIssueMarksTheSelectedEntry()
        Session.SignIn()
        Dim strA As String = "계산서상품-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strA, 3000)
        StockFromList(list, seen, strA, True, 4)
        Assert.Equal("×", StockRow(list, strA, "4").SubItems(17).Text)
        StockRow(list, strA, "4").Selected = True
        Dialogs.Pump(100)
        Dialogs.Click(list.btnStockTaxPub)
        Assert.Equal("발행", StockRow(list, strA, "4").SubItems(17).Text)
        main.Dispose()
    End Sub

    ' 재고 변동 (and its chart) lists beside a product's 입고 of 3 its 재고 실사 to 5 and a
    ' member sale taking one off, in date order, the stock after each ending at 현재고 (4); the 실사
    ' row's 수정 opens that count, and its memo changed there leaves the count's change as it was.
    <Fact>
    Public Sub StockHistoryListsACountAndASaleEndingAtTheStock()
        Session.SignIn()
        Dim strP As String = "실사상품-" & strTag, strMember As String = "변동회원-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strP, 5000)
        StockFromList(list, seen, strP, True, 3, intDaysAgo:=2)
        Dialogs.Click(list.btnProductStockRefresh)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Row(list.lvProductStock, strP).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductRealStockAdd)(seen,
            Sub(f)
                f.txtRealStockCount.SetMoneyValue = 5
                f.dtpRealDate.Value = Now.AddDays(-1)
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductStockStockCheck))
        WithDialog(Of frmProductModify)(seen,
            Sub(f)
                f.chkAutoStockOutTF.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductStockProductModify))
        Dim intMemberKey As Integer
        Using New Dialogs()
            Dim frmMember As New frmMemberAddSimple(0)
            frmMember.Show()
            Dialogs.Pump(200)
            frmMember.txtMemberName.Text = strMember
            Dialogs.Click(frmMember.btnOk)
            Dialogs.Pump(200)
            intMemberKey = CInt(frmMember.fnGetMemberKey())
            frmMember.Dispose()
            Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
            sale.Show()
            Dialogs.Pump(500)
            Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strP).txtProductTitle)
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            sale.Dispose()
        End Using
        Dialogs.Click(list.btnProductStockRefresh)
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        Row(list.lvProductStock, strP).Selected = True
        Dialogs.Pump(100)
        Dialogs.Click(list.btnProductStockProductDetail)
        Dim info As frmProductInfo = Application.OpenForms.OfType(Of frmProductInfo)().Single()
        Reload(info.TabControl1, info.TabControl1.SelectedTab, info.BackgroundWorker1)
        Reload(info.TabControl1, info.tabStockList, info.BackgroundWorker1)
        Assert.Equal({"거래처||3|3", "실사||2|5", "회원|" & strMember & "|-1|4"}, Rows(info.lvStockList).Select(Function(r) String.Join("|", r.Split("|"c).Skip(2).Take(4))).ToArray())
        Assert.Equal("4", info.txtStockCount.Text)
        info.lvStockList.Items(1).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductRealStockAdd)(seen,
            Sub(f)
                seen.Add("수정 " & f.txtRealStockCount.Text)
                f.txtRealEtcMemo.Text = "월말실사"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(info.btnStockListModify))
        Assert.Contains("수정 5", seen)
        ' Its memo changed, the count still made 2 of 3.
        Reload(info.TabControl1, info.tabStockList, info.BackgroundWorker1)
        Assert.Equal("실사||2|5", String.Join("|", Rows(info.lvStockList)(1).Split("|"c).Skip(2).Take(4)))
        Reload(info.TabControl1, info.tabStockGraph, info.BackgroundWorker1)
        Assert.Equal({3.0, 5.0, 4.0}, info.chartStockGraph.Series("Series1").Points.Select(Function(p) p.YValues(0)).ToArray())
        info.Dispose()
        main.Dispose()
    End Sub

    ' 중복 확인 refuses an id that another staff member signs in with, and so does the save.
    <Fact>
    Public Sub StaffIdTakenByAnotherStaffMemberIsRefused()
        Session.SignIn()
        Dim strId As String = "taken" & strTag
        Using dialogs As New Dialogs()
            Dim add As New frmStaffAdd()
            add.Show()
            Dialogs.Pump(300)
            add.txtLoginName.Text = "박민지-" & strTag
            add.chkUseTF.Checked = True
            add.txtLoginId.Text = strId
            Dialogs.Click(add.btnDupliCheck)
            add.txtLoginPwd.Text = "pw" & strId
            add.txtLoginPwd2.Text = "pw" & strId
            Dialogs.Click(add.btnOk)
            Dialogs.Pump(300)
            Assert.Equal(DialogResult.OK, add.DialogResult)
            add.Dispose()
            Dim other As New frmStaffAdd()
            other.Show()
            Dialogs.Pump(300)
            other.txtLoginName.Text = "이준호-" & strTag
            other.chkUseTF.Checked = True
            other.txtLoginId.Text = strId
            Dialogs.Click(other.btnDupliCheck)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("아쉽지만 누군가 사용중인 아이디입니다."))
            ' Saved anyway (the window's own check reads the box while its panel is disabled): refused.
            other.txtLoginPwd.Text = "pw" & strId
            other.txtLoginPwd2.Text = "pw" & strId
            Dialogs.Click(other.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("사용중인 아이디입니다. 다른 아이디를 입력하세요."))
            Assert.NotEqual(DialogResult.OK, other.DialogResult)
            other.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' A supplier with two 입고 this month of a product bought at 5,000 (10 and 9 unpaid: 95,000원), its
    ''' 거래처 정보 opened from the supplier list and its first tab loaded.
    ''' </summary>
    Private Function AgentInfoWithTwoStockIns(main As frmMainMdi5, seen As List(Of String)) As frmAgentInfo
        Dim strP As String = "거래품목-" & strTag, strAgent As String = "거래상사-" & strTag
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        WithDialog(Of frmProductAdd)(seen,
            Sub(f)
                f.txtProductName.Text = strP
                f.txtProductPriceIn.SetMoneyValue = 5000
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAdd))
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        WithDialog(Of frmAgentAdd)(seen,
            Sub(f)
                f.txtAgentTitle.Text = strAgent
                f.rdoAgentType0.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnAgentAdd))
        StockFromList(list, seen, strP, True, 10, strAgent)
        StockFromList(list, seen, strP, True, 9, strAgent, blnPaid:=False)
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        Row(list.lvAgent, strAgent).Selected = True
        Dialogs.Pump(100)
        Dialogs.Click(list.btnAgentDetail)
        Dim info As frmAgentInfo = Application.OpenForms.OfType(Of frmAgentInfo)().Single()
        Reload(info.TabControl1, info.TabControl1.SelectedTab, info.BackgroundWorker1)
        Return info
    End Function

    ' 거래처 정보's 품목 거래 tab lists the supplier's two 입고 when chosen, 수정 opens
    ' the selected one, and Enter in its keyword box lists the rows that hold the keyword.
    <Fact>
    Public Sub AgentInfoStockTabListsItsEntriesAndEditsOne()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim info As frmAgentInfo = AgentInfoWithTwoStockIns(main, seen)
        Reload(info.TabControl1, info.tabProductStock, info.BackgroundWorker1)
        Assert.Equal({"입고|10", "입고|9"}, Rows(info.lvProductStock).Select(Function(r) r.Split("|"c)(0) & "|" & r.Split("|"c)(2)).OrderBy(Function(r) r).ToArray())
        Row(info.lvProductStock, "9").Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmProductStockAdd)(seen,
            Sub(f)
                seen.Add("수정 " & f.txtProductCount.Text)
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Dialogs.Click(info.btnProductStockModify))
        Assert.Contains("수정 9", seen)
        ' Enter in the keyword box, handed on as the message loop does, lists the rows that hold it: none here.
        info.txtProductStockKeyword.Text = "없는거래"
        Dim msg As Message = Message.Create(info.txtProductStockKeyword.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        If Not info.txtProductStockKeyword.PreProcessMessage(msg) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(info.txtProductStockKeyword, {msg})
        Reload(info.TabControl1, info.tabProductStock, info.BackgroundWorker1)
        Assert.Empty(info.lvProductStock.Items)
        info.Dispose()
        main.Dispose()
    End Sub

    ' 거래처 정보's status counts the supplier's two 입고 (95,000원) as 매입, the unpaid one
    ' (45,000원) as 미지급, as its 미수 / 미지급 tab lists it.
    <Fact>
    Public Sub AgentStatusCountsItsStockIn()
        Session.SignIn()
        Dim main As New frmMainMdi5()
        Dim info As frmAgentInfo = AgentInfoWithTwoStockIns(main, New List(Of String))
        Assert.Equal({"2건", "95천원", "0건", "1건", "45천원"}, {info.txtTranCountIn, info.txtTranPriceIn, info.txtTranCountOut, info.txtUncolCountIn, info.txtUncolPriceIn}.Select(Function(t) t.Text).ToArray())
        Reload(info.TabControl1, info.tabUnPayList, info.BackgroundWorker1)
        Assert.Equal({"45,000"}, info.lvUncollect.Items.Cast(Of ListViewItem)().Select(Function(li) li.SubItems(5).Text).ToArray())
        info.Dispose()
        main.Dispose()
    End Sub

    ' 직원 → 그룹 권한: a group unticked on a later save is taken from the staff member.
    <Fact>
    Public Sub GroupRightsUntickedOnALaterSaveAreTakenAway()
        Session.SignIn()
        Dim intLoginKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_LOGINUSER_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@LoginKey", 0), New SqlClient.SqlParameter("@LoginName", "권한-" & strTag), New SqlClient.SqlParameter("@AllGroupShowTF", False)))
        For Each strGroup As String In {"가-", "나-"}
            DBCONN.fnGetExecProcScalar(0, "CS_USER_GROUP_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@GroupKey", 0), New SqlClient.SqlParameter("@GroupName", strGroup & strTag))
        Next
        Dim fnSave = Function(strUnticked As String) As String()
                         Dim frm As New frmStaffMemberGroupPermit(intLoginKey)
                         frm.Show()
                         Dialogs.Pump(300)
                         For Each li As ListViewItem In frm.lvGroup.Items
                             If li.Text.EndsWith(strTag) Then li.Checked = Not li.Text.StartsWith(strUnticked)
                         Next
                         Using New Dialogs()
                             Dialogs.Click(frm.btnOk)
                             Dialogs.Pump(200)
                         End Using
                         frm.Dispose()
                         frm = New frmStaffMemberGroupPermit(intLoginKey)
                         frm.Show()
                         Dialogs.Pump(300)
                         Dim ticked As String() = frm.lvGroup.CheckedItems.Cast(Of ListViewItem)().Select(Function(li) li.Text).ToArray()
                         frm.Dispose()
                         Return ticked
                     End Function
        Assert.Equal({"가-" & strTag, "나-" & strTag}, fnSave("없음"))
        Assert.Equal({"가-" & strTag}, fnSave("나-"))
    End Sub

    ' 거래처 검색, opened from 재고 관리's 매입처 검색: Enter in its keyword box lists the 거래처 that
    ' hold the keyword.
    <Fact>
    Public Sub AgentSearchEnterListsTheMatchingAgent()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        Reload(list.TabControl1, list.tabAgent, list.BackgroundWorker1)
        For Each strAgent As String In {"검색가-" & strTag, "검색나-" & strTag}
            WithDialog(Of frmAgentAdd)(seen,
                Sub(f)
                    f.txtAgentTitle.Text = strAgent
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(list.btnAgentAdd))
        Next
        Reload(list.TabControl1, list.tabProductStock, list.BackgroundWorker1)
        WithDialog(Of frmAgentSearch)(seen,
            Sub(f)
                f.txtKeyword.Focus()
                f.txtKeyword.Text = "검색나-" & strTag
                Dim msg As Message = Message.Create(f.txtKeyword.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
                If Not f.txtKeyword.PreProcessMessage(msg) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txtKeyword, {msg})
                seen.AddRange(Rows(f.lvAgent).Select(Function(r) "행 " & r.Split("|"c)(1)))
                f.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Dialogs.Click(list.btnAgentSearch))
        Assert.Equal({"행 검색나-" & strTag}, seen.Where(Function(s) s.StartsWith("행 ")).ToArray())
        main.Dispose()
    End Sub

    ' 거래처 정보 → 미수 / 미지급: an unpaid 지출 of the supplier ticked 결제 완료 through 수정 leaves the
    ' list, and the 미지급 figures above it follow.
    <Fact>
    Public Sub AgentUnpaidSettledLeavesTheStatus()
        Session.SignIn()
        Dim intAgent As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_AGENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@AgentKey", 0), New SqlClient.SqlParameter("@AgentType", 0), New SqlClient.SqlParameter("@AgentTitle", "미지급상사-" & strTag)))
        DBCONN.fnGetExecProcScalar(0, "CS_ACCOUNT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AccountKey", 0),
                                   New SqlClient.SqlParameter("@AccountDiv", False), New SqlClient.SqlParameter("@AgentKey", intAgent), New SqlClient.SqlParameter("@AccountDetail", "종이-" & strTag),
                                   New SqlClient.SqlParameter("@Price", 12000), New SqlClient.SqlParameter("@AccountDate", Now), New SqlClient.SqlParameter("@PayTF", False))
        Dim seen As New List(Of String)
        Dim info As New frmAgentInfo()
        info.Show()
        info.fnSetAgentKey(intAgent)
        Reload(info.TabControl1, info.TabControl1.SelectedTab, info.BackgroundWorker1)
        Reload(info.TabControl1, info.tabUnPayList, info.BackgroundWorker1)
        Assert.Equal({"1건", "12천원"}, {info.txtUncolCountIn.Text, info.txtUncolPriceIn.Text})
        Assert.NotEqual(IntPtr.Zero, info.lvUncollect.Handle)
        info.lvUncollect.Items(0).Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmAccountAdd)(seen,
            Sub(f)
                f.chkPayTF.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(info.btnUncollectModify))
        Reload(info.TabControl1, info.tabUnPayList, info.BackgroundWorker1)
        Assert.Empty(info.lvUncollect.Items)
        Assert.Equal({"0건", "0천원"}, {info.txtUncolCountIn.Text, info.txtUncolPriceIn.Text})
        info.Dispose()
    End Sub

    ' 품목 정보: a 입고 removed from the product's own 입출고 list, its stock restored, shows the
    ' product's new 현재고 at once.
    <Fact>
    Public Sub ProductInfoStockRemovedShowsTheNewCount()
        Session.SignIn()
        Dim strA As String = "삭제재고-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strA, 5000)
        StockFromList(list, seen, strA, True, 20)
        Row(list.lvProductStock, strA).Selected = True
        Dialogs.Pump(100)
        Dialogs.Click(list.btnProductStockProductDetail)
        Dim info As frmProductInfo = Application.OpenForms.OfType(Of frmProductInfo)().Single()
        Reload(info.TabControl1, info.tabProductStock, info.BackgroundWorker1)
        Assert.Equal("20", info.txtStockCount.Text)
        Assert.NotEqual(IntPtr.Zero, info.lvProductStock.Handle)
        info.lvProductStock.Items(0).Selected = True
        Dialogs.Pump(100)
        Using New Dialogs(DialogResult.Yes)
            Dialogs.Click(info.btnProductStockRemove)
            Dialogs.Pump(300)
        End Using
        Assert.Equal("0", info.txtStockCount.Text)
        info.Dispose()
        main.Dispose()
    End Sub

    ' 직원 → 급여: a staff member's 기본급 comes from their 급여 계약.
    <Fact>
    Public Sub StaffPayOpensWithTheContractBase()
        Session.SignIn()
        Dim strName As String = "계약급-" & strTag
        Dim intLoginKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_LOGINUSER_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@LoginKey", 0), New SqlClient.SqlParameter("@LoginName", strName)))
        Dim contract As New frmStaffSalaryAdd(intLoginKey)
        contract.Show()
        Dialogs.Pump(300)
        contract.txtSalaryBase.SetMoneyValue = 2500000
        contract.txtSalaryPrice.SetMoneyValue = 30000000
        Using New Dialogs()
            Dialogs.Click(contract.btnOk)
            Dialogs.Pump(300)
        End Using
        contract.Dispose()
        Dim pay As New frmStaffPayAdd()
        pay.Show()
        Dialogs.Pump(500)
        Dim row As DataGridViewRow = pay.DataGrid1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("LoginName").Value.ToString() = strName)
        Assert.Equal("2,500,000", row.Cells("SalaryBase").FormattedValue)
        pay.Dispose()
    End Sub

    ' 직원 → 급여: a save with BaroERP signed in opens a transfer batch, which the service can't
    ' send; signed out again, the next save queues no transfer and is a plain payment.
    <Fact>
    Public Sub StaffPaySavedAfterBaroErpSignOutIsAPlainPayment()
        Session.SignIn()
        Dim strName As String = "이체급-" & strTag
        DBCONN.fnGetExecProcScalar(0, "CS_LOGINUSER_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@LoginKey", 0), New SqlClient.SqlParameter("@LoginName", strName),
                                   New SqlClient.SqlParameter("@BankCode", "004"), New SqlClient.SqlParameter("@AccountNumber", "123-45-6789"))
        Dim seen As New List(Of String)
        Dim pay As New frmStaffPayAdd()
        pay.Show()
        Dialogs.Pump(500)
        pay.txtLoginName.Text = strName
        Dialogs.Click(pay.btnKeywordSearch)
        Dialogs.Pump(300)
        pay.DataGrid1.Rows.Cast(Of DataGridViewRow)().Single().Cells("SalaryBase").Value = 2000000
        WithDialog(Of RiverControl.frmBaroErpLogin)(seen,
            Sub(f)
                Dim fields As List(Of TextBox) = f.Controls.OfType(Of TextBox)().ToList()
                fields(0).Text = "baro-id"
                fields(1).Text = "baro-pw"
                DirectCast(f.AcceptButton, Button).PerformClick()
            End Sub,
            Sub() Dialogs.Click(pay.btnBaroErpLogin))
        Using dialogs As New Dialogs()
            Dialogs.Click(pay.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("금융 서비스에 연결할 수 없습니다"))
            Assert.True(pay.TranKey > 0)
            Assert.Equal(DialogResult.None, pay.DialogResult)
            Dialogs.Click(pay.btnBaroErpLogin)
            Dialogs.Click(pay.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("급여 지급이 등록되었습니다"))
        End Using
        Assert.Equal(0, pay.TranKey)
        Assert.Equal(DialogResult.OK, pay.DialogResult)
        pay.Dispose()
    End Sub

    ' 상품 관리: a product given a 판매 옵션 shows "+1" in the list's 옵션 column.
    <Fact>
    Public Sub ProductWithAnOptionShowsItsCount()
        Session.SignIn()
        Dim strA As String = "옵션샴푸-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strA, 12000)
        Row(list.lvProduct, strA).Selected = True
        Dialogs.Pump(300)
        WithDialog(Of frmProductOptionAdd)(seen,
            Sub(f)
                f.txtOptionName.Text = "대용량"
                f.txtOptionPrice.SetMoneyValue = 15000
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnOptionAdd))
        Dialogs.Click(list.btnKeywordSearch)
        Reload(list.TabControl1, list.TabControl1.SelectedTab, list.BackgroundWorker1)
        Assert.Equal("+1", Row(list.lvProduct, strA).SubItems(2).Text)
        main.Dispose()
    End Sub

    ' 상품 관리: a set product's sale mark stands under 판매, and its 과세 cell stays blank.
    <Fact>
    Public Sub SetProductSaleMarkStandsUnderSale()
        Session.SignIn()
        Dim strSet As String = "판매세트-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        WithDialog(Of frmProductAddSet)(seen,
            Sub(f)
                f.txtProductName.Text = strSet
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnProductAddSet))
        Dim lviSet As ListViewItem = Row(list.lvProduct, strSet)
        Assert.Equal({"", "○"}, {lviSet.SubItems(9).Text, lviSet.SubItems(10).Text})
        main.Dispose()
    End Sub
    ' 상품 관리: 찾기 with a product selected counts the products listed, not the selected one's options.
    <Fact>
    Public Sub SearchWithAProductSelectedCountsTheProducts()
        Session.SignIn()
        Dim strA As String = "옵션린스-" & strTag
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Dim list As ucProductList
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1000)
            list = OpenMenu(Of ucProductList)(main, main.btnProduct)
        End Using
        AddProductFromList(list, seen, strA, 5000)
        AddProductFromList(list, seen, "비누-" & strTag, 3000)
        Row(list.lvProduct, strA).Selected = True
        Dialogs.Pump(300)
        WithDialog(Of frmProductOptionAdd)(seen,
            Sub(f)
                f.txtOptionName.Text = "대용량"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnOptionAdd))
        list.txtSearchKeyword.Text = strTag
        Dialogs.Click(list.btnKeywordSearch)
        Dialogs.Pump(500)
        Assert.Contains("상품 2건", list.stProduct.Text)
        main.Dispose()
    End Sub
    ' 직원 → 급여: a 지급 item stands only among the pay columns and a 공제 item only among the deductions.
    <Fact>
    Public Sub StaffPayShowsEachItemOnceUnderItsKind()
        Session.SignIn()
        Dim strPay As String = "식대-" & strTag, strCut As String = "연금-" & strTag
        For Each kv In {New KeyValuePair(Of String, Boolean)(strPay, True), New KeyValuePair(Of String, Boolean)(strCut, False)}
            Dim item As New frmStaffPayItemAdd()
            item.Show()
            Dialogs.Pump(300)
            item.txtPayItemName.Text = kv.Key
            item.chkPayItemType.Checked = kv.Value
            Using New Dialogs()
                Dialogs.Click(item.btnOk)
                Dialogs.Pump(300)
            End Using
            item.Dispose()
        Next
        Dim pay As New frmStaffPayAdd()
        pay.Show()
        Dialogs.Pump(500)
        Dim cols As List(Of DataGridViewColumn) = pay.DataGrid1.Columns.Cast(Of DataGridViewColumn)().ToList()
        Assert.Equal({"1"}, cols.Where(Function(c) c.HeaderText = strPay).Select(Function(c) c.Tag.ToString()).ToArray())
        Assert.Equal({"2"}, cols.Where(Function(c) c.HeaderText = strCut).Select(Function(c) c.Tag.ToString()).ToArray())
        pay.Dispose()
    End Sub
End Class
