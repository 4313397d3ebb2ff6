' Sales and payments: a member buys two products in cash, one with a discount; the sale
' shows in the member's history and in the payment list; the rental is returned and the other
' refunded; a sale with no product is refused.
Imports RiverControl

<Collection("Program")>
Public Class SalesTests
    Private ReadOnly fixture As ServerFixture
    ''' <summary>
    ''' Six hex characters from a new GUID go into every name this test stores, so a keyword search
    ''' for the tag matches only this test's rows in the shared database.
    ''' </summary>
    Private ReadOnly strTag As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Runs act while the first modal window of type T that opens is filled in by fill, as a user
    ''' would; the program's other modal windows are noted in seen and answered OK (as Dialogs does).
    ''' </summary>
    Private Shared Sub WithDialog(Of T As Form)(seen As List(Of String), fill As Action(Of T), act As Action)
        ' Only the first visible modal T is passed to fill; a later T is skipped and is neither
        ' recorded nor answered.
        Dim blnDone As Boolean = False
        ' A WinForms timer ticks on the UI thread, so it fires while act runs a modal loop or
        ' pumps messages, every 20 ms, and sees each modal window that act opens.
        Using tmr As New Timer With {.Interval = 20}
            AddHandler tmr.Tick, Sub()
                                     ' The open forms are copied to a list first, because
                                     ' answering a dialog closes it and changes
                                     ' Application.OpenForms during the loop.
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
                                                                     ' A fill that throws is recorded in seen and the
                                                                     ' window is cancelled, so act returns and the test
                                                                     ' fails on its own assertions instead of hanging on
                                                                     ' an open modal.
                                                                     seen.Add(ex.ToString())
                                                                     dlg.DialogResult = DialogResult.Cancel
                                                                 End Try
                                                             End Sub)
                                         Else
                                             ' Every other modal is recorded as its type name
                                             ' followed by its labels' texts, which is how the
                                             ' tests find messages such as the completion text in
                                             ' seen later on.
                                             seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                             f.DialogResult = DialogResult.OK
                                         End If
                                     Next
                                 End Sub
            tmr.Start()
            act()
        End Using
        ' The check runs only after the timer is disposed, so a T that never opened is reported by
        ' its type name.
        Assert.True(blnDone, GetType(T).Name & " never opened")
    End Sub

    ''' <summary>
    ''' With both optional counts at 0 the product keeps the form's default type; a positive
    ''' intRentDays ticks rdoProductType5 and sets the day limit, and a positive intPassMonths ticks
    ''' rdoProductType2 and sets the month limit.
    ''' </summary>
    Private Sub AddProduct(strName As String, intPrice As Integer, Optional intRentDays As Integer = 0, Optional intPassMonths As Integer = 0)
        Dim frm As New frmProductAdd(0)
        frm.Show()
        ' The pump lets the form finish loading before the test types into it, and the pump after
        ' OK lets the save finish before DialogResult is read.
        Dialogs.Pump(200)
        frm.txtProductName.Text = strName
        frm.txtProductPrice.SetMoneyValue = intPrice
        If intRentDays > 0 Then
            frm.rdoProductType5.Checked = True
            frm.nudLimitDay.Value = intRentDays
        End If
        If intPassMonths > 0 Then
            frm.rdoProductType2.Checked = True
            frm.nudLimitMonth.Value = intPassMonths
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
        ' The new member's key is read from the form before it is disposed; a key of 0 or less
        ' fails the test as a member that was not added.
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
        ' The keyword is set before the group button is clicked, so the group's tiles are already
        ' limited to this test's tagged products.
        sale.txtSearchKeyword.Text = strTag
        ' Single throws unless exactly one category button carries the tag -1.
        Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
        Dialogs.Pump(200)
        Return sale
    End Function

    Private Shared Function Tile(pnl As Control, strName As String) As ucProductItem
        ' Single fails on a missing or duplicated title; the tag in every product name keeps
        ' titles from earlier runs from matching.
        Return pnl.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strName)
    End Function

    ''' <summary>The rows of a list as text, one line per row: its cells joined by "|".</summary>
    Private Shared Function Rows(lv As ListView) As List(Of String)
        ' The first cell is the item's own text, so a row reads like "a|b|c"; assertions put "|"
        ' on both sides of a value to match a whole middle cell.
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(li) String.Join("|", li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    Private Shared Sub WaitFor(worker As ComponentModel.BackgroundWorker)
        ' The first pump gives the worker time to start, since IsBusy is still False until the
        ' pumped event calls RunWorkerAsync.
        Dialogs.Pump(300)
        While worker.IsBusy
            Dialogs.Pump(100)
        End While
        ' The last pump runs the completion handler, which a BackgroundWorker posts to the UI
        ' thread, so the list is filled before the caller reads it.
        Dialogs.Pump(200)
    End Sub

    Private Shared Sub Reload(list As ucPaymentList)
        ' A list reload is the refresh button followed by a wait on the control's worker; the
        ' tests call it after every change to a search box.
        Dialogs.Click(list.btnPaymentRefresh)
        WaitFor(list.BackgroundWorker1)
    End Sub

    <Fact>
    Public Sub MemberBuysTwoInCashThenReturnAndRefund()
        Session.SignIn()
        ' A is plain retail at 12,000, and B is a rental with a 7-day limit at 5,000.
        Dim strA As String = "판매A-" & strTag, strB As String = "대여B-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strA, 12000)
            AddProduct(strB, 5000, 7)
            intMemberKey = AddMember("판매회원-" & strTag)
        End Using

        Dim seen As New List(Of String)
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
        ' Clicking a tile's title puts the product in the cart, which is pnlSelected.
        Dialogs.Click(Tile(sale.pnlMenu, strA).txtProductTitle)
        ' The rental is on the window's rental tab (its list asks for that product type).
        Dialogs.Click(sale.btnProductType4)
        Dialogs.Pump(200)
        Dialogs.Click(Tile(sale.pnlMenu, strB).txtProductTitle)
        Dialogs.Pump(200)
        ' The cart total is 12,000 + 5,000 = 17,000, shown with a thousands separator.
        Assert.Equal("17,000", sale.txtPayPrice.Text)

        ' A discount of 2,000 on the first product, through its cart tile.
        WithDialog(Of frmMemberPaymentProductCountModify)(seen,
            Sub(f)
                ' The discount is typed as plain digits; the window formats it itself.
                f.txtSalePrice.Text = "2000"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(Tile(sale.pnlSelected, strA).btnProductCountModify))
        ' 17,000 less the 2,000 discount on A gives 15,000 to pay, and the discount shows on its
        ' own as 2,000.
        Assert.Equal("15,000", sale.txtPayPrice.Text)
        Assert.Equal("2,000", sale.txtSalePrice.Text)

        ' Pay in cash (the method window's default), 1,500 points earned by hand, and record the sale.
        WithDialog(Of frmMemberPaymentAddMethod)(seen,
            Sub(f)
                ' With automatic earning off, the 1,500 typed by hand is the deposit, which is why
                ' the member's points are read back as exactly 1,500.
                f.chkPointDepositTF.Checked = True
                f.chkAutoPointTF.Checked = False
                f.txtPointDeposit.Text = "1500"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(sale.btnOk))
        Dialogs.Pump(500)
        ' The completion message reaches seen through WithDialog's other-window branch, which
        ' records its labels and answers OK.
        Assert.Contains(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        ' The lambda queries the server again on each call, so the same reader shows 1,500 now and
        ' 0 after the refund cancels the earned points.
        Dim fnPoints As Func(Of Integer) = Function() CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT_PAYINFO",
                                                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey)).Rows(0)("MemberPoint"))
        Assert.Equal(1500, fnPoints())

        ' The member's history (the member window, sales tab).
        Dim infoBefore As List(Of frmMemberInfo) = Application.OpenForms.OfType(Of frmMemberInfo)().ToList()
        ' The popup's window is found as the one frmMemberInfo that wasn't open before, since
        ' windows from earlier tests can still be open.
        FUNC_MEMBER.fnMemberPopup(Nothing, intMemberKey)
        Dim info As frmMemberInfo = Application.OpenForms.OfType(Of frmMemberInfo)().Except(infoBefore).Single()
        ' The window loads once on opening and again when the tab changes, so the test waits on
        ' the worker both times.
        WaitFor(info.UcMemberInfoDetail1.BackgroundWorker1)
        info.UcMemberInfoDetail1.TabControl1.SelectedTab = info.UcMemberInfoDetail1.tabMemberPayNew
        WaitFor(info.UcMemberInfoDetail1.BackgroundWorker1)
        Dim history As List(Of String) = Rows(info.UcMemberInfoDetail1.lvPayNewProduct)
        ' A's history row carries its 2,000 discount and its 10,000 paid (12,000 − 2,000), paid in
        ' cash.
        Assert.Contains(history, Function(r) r.Contains(strA & "|") AndAlso r.Contains("|2,000|0|10,000|") AndAlso r.Contains("현금"))
        ' B's row has no discount, so its 5,000 price is what was paid.
        Assert.Contains(history, Function(r) r.Contains(strB & "|") AndAlso r.Contains("|0|0|5,000|") AndAlso r.Contains("현금"))
        info.Dispose()

        ' The payment list, searched for this test's sale: both lines and their totals.
        Dim host As New Form With {.Size = New Drawing.Size(1300, 800)}
        ' The payment list is a user control, so it is docked into a plain 1300×800 form in order
        ' to be shown and loaded.
        Dim list As New ucPaymentList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' The tab is chosen and its first load awaited before the keyword is typed, so the reload
        ' that follows is the one the assertions read.
        list.TabControl1.SelectedTab = list.tabPayment
        WaitFor(list.BackgroundWorker1)
        list.txtPayKeyword.Text = strTag
        Reload(list)
        Dim lines As List(Of String) = Rows(list.lvPaymentPaymentList)
        ' Two lines, one per product of the single sale.
        Assert.Equal(2, lines.Count)
        Dim status As List(Of String) = Rows(list.lvPaymentPaymentStatus)
        ' The status rows give count and sum: 2 sale lines totalling 10,000 + 5,000 = 15,000, 1
        ' discount of 2,000, and 2 cash lines of 15,000.
        Assert.Contains("매출|2|15,000", status)
        Assert.Contains("할인|1|2,000", status)
        Assert.Contains("현금|2|15,000", status)

        ' The rental comes back (its row's return window) and the other is refunded (the list's refund
        ' button) with 포인트 적립 취소: the sale's points are taken back and A's count returns to 0.
        Dim itemB As ListViewItem = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text.Contains(strB)))
        ' The sale's PaymentKey is read from the row's Tag and passed to the return window
        ' together with the member.
        Dim frmBack As New frmMemberPaymentReturn(intMemberKey, CInt(RcCode.fnCtype(itemB.Tag).fnCode("PaymentKey")))
        ' A named instance lets the test read the messages it recorded in Seen.
        Using dialogs As New Dialogs()
            frmBack.Show()
            Dialogs.Pump(200)
            ' Ticking the return box before OK is what records the rental as returned.
            frmBack.chkReturnTF.Checked = True
            Dialogs.Click(frmBack.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 반납이 완료되었습니다"))
        End Using
        frmBack.Dispose()

        Dim itemA As ListViewItem = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text.Contains(strA)))
        ' Selecting the row, then pumping so its selection event runs, is what the refund button
        ' acts on.
        itemA.Selected = True
        Dialogs.Pump(100)
        Dim strRefund As String = ""
        WithDialog(Of frmMemberRefundAdd)(seen,
            Sub(f)
                ' The refund the window offers is captured before OK so it can be checked after
                ' the window closes.
                strRefund = f.txtRefundPrice.Text
                f.chkPointCancelTF.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnPaymentRefund))
        ' The offer is 10,000, which is what A was paid after its discount, not its 12,000 list
        ' price.
        Assert.Equal("10,000", strRefund)
        Assert.Contains(seen, Function(s) s.Contains("환불 처리가 완료되었습니다"))
        Reload(list)
        lines = Rows(list.lvPaymentPaymentList)
        ' After the reload A's sale line is still listed, B's line is marked "[반납] ", and a
        ' separate refund line for A carries −10,000 under the member's name.
        Assert.Contains(lines, Function(r) r.Contains("|판매|" & strA & "||1|"))
        Assert.Contains(lines, Function(r) r.Contains("[반납] " & strB))
        Assert.Contains(lines, Function(r) r.Contains("|판매회원-" & strTag & "|") AndAlso r.Contains("|환불|" & strA & "|") AndAlso r.Contains("|-10,000|"))
        status = Rows(list.lvPaymentPaymentStatus)
        ' Three lines now, netting 15,000 − 10,000 = 5,000, all in cash.
        Assert.Contains("매출|3|5,000", status)
        Assert.Contains("현금|3|5,000", status)
        ' A's product row in the status falls back to a count of 0 and a sum of 0.
        Assert.Contains(strA & "|0|0", status)
        ' Ticking the point-cancel box took back the 1,500 earned in the sale.
        Assert.Equal(0, fnPoints())
        host.Dispose()
    End Sub

    ''' <summary>The payment list in a window of its own, on the tab given, loaded.</summary>
    Private Shared Function OpenList(tab As Func(Of ucPaymentList, TabPage)) As ucPaymentList
        Dim host As New Form With {.Size = New Drawing.Size(1300, 800)}
        Dim list As New ucPaymentList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        ' The pump and the first wait let the control's load on showing finish, and the second
        ' wait covers the reload that changing the tab starts; callers dispose the control through
        ' ParentForm.
        Dialogs.Pump(500)
        WaitFor(list.BackgroundWorker1)
        list.TabControl1.SelectedTab = tab(list)
        WaitFor(list.BackgroundWorker1)
        Return list
    End Function

    ''' <summary>A sale of one item at 10,000, sold now, to the member given (-1: a non-member); its PaymentKey.</summary>
    Private Shared Function InsertSale(intMemberKey As Integer, strProductName As String) As Integer
        ' The stored procedure's scalar result is taken as the new sale's PaymentKey; the sale
        ' bypasses the sale window, so no product or stock record is involved.
        Return CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", 0),
                                   New SqlClient.SqlParameter("@MemberKey", intMemberKey), New SqlClient.SqlParameter("@ProductName", strProductName), New SqlClient.SqlParameter("@PayCount", 1),
                                   New SqlClient.SqlParameter("@PayPrice", 10000), New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@PayDate", Now)))
    End Function

    ''' <summary>A delivery of the sale given, entered in 배송 정보 입력 (frmMemberLogisAdd) with the 운송장 number given.</summary>
    Private Shared Sub AddDelivery(intMemberKey As Integer, intPayment As Integer, strNumber As String)
        ' FUNC_LOGIS.fnMemberLogisAdd opens the delivery window modally, and WithDialog types the
        ' waybill number and confirms; messages go to a throwaway list.
        WithDialog(Of frmMemberLogisAdd)(New List(Of String), Sub(f)
                                                                  f.txtLogisNumber.Text = strNumber
                                                                  Dialogs.Click(f.btnOk)
                                                              End Sub, Sub() FUNC_LOGIS.fnMemberLogisAdd(intMemberKey, 0, intPayment))
    End Sub

    ''' <summary>A hand entry in the account book (frmAccountAdd), income or expense, on the day given.</summary>
    Private Shared Sub AddAccount(blnIncome As Boolean, strDetail As String, intPrice As Integer, dtmDay As Date)
        Using New Dialogs()
            ' blnIncome goes to the form's constructor; the date is set by hand so a test can
            ' place an entry outside the list's default period.
            Dim frm As New frmAccountAdd(blnIncome)
            frm.Show()
            Dialogs.Pump(200)
            frm.txtAccountDetail.Text = strDetail
            frm.txtPrice.SetMoneyValue = intPrice
            frm.dtpAccountDate.Value = dtmDay
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub MemberSpendsPointsThenAccountBookUnpaidAndYearTotalShowTheSale()
        Session.SignIn()
        Dim strA As String = "포인트A-" & strTag, strB As String = "완납B-" & strTag, strMember As String = "포인트회원-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            ' Two products; A at 20,000 is the one left partly unpaid.
            AddProduct(strA, 20000)
            AddProduct(strB, 150000)
            intMemberKey = AddMember(strMember)
            ' 15,000 points earned through the member's point window.
            Dim pointAdd As New frmMemberPointAdd(intMemberKey, 0)
            pointAdd.Show()
            Dialogs.Pump(300)
            ' The member starts with 15,000 points, added through the point window as a user
            ' would.
            pointAdd.txtRegPoint.SetMoneyValue = 15000
            Dialogs.Click(pointAdd.btnOk)
            Dialogs.Pump(300)
            pointAdd.Dispose()
        End Using

        ' A sells with 3,000 left unpaid, B in full; 5,000 points are spent in the method window (none earned).
        Dim seen As New List(Of String)
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
        Dialogs.Click(Tile(sale.pnlMenu, strA).txtProductTitle)
        Dialogs.Click(Tile(sale.pnlMenu, strB).txtProductTitle)
        WithDialog(Of frmMemberPaymentProductCountModify)(seen,
            Sub(f)
                ' 3,000 of A's 20,000 is marked unpaid through its cart tile.
                f.txtUnPayPrice.Text = "3000"
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(Tile(sale.pnlSelected, strA).btnProductCountModify))
        ' blnRefused starts True, so the later assertion fails if the fill never reaches the
        ' check.
        Dim strHeld As String = "", blnRefused As Boolean = True
        WithDialog(Of frmMemberPaymentAddMethod)(seen,
            Sub(f)
                ' The member's held points are read before any are spent and should be the 15,000
                ' deposited above.
                strHeld = f.txtMemberPoint.Text
                f.chkPointUseTF.Checked = True
                f.txtMemberUsePoint.Text = "5000"
                f.chkPointDepositTF.Checked = False
                Dialogs.Pump(100)
                ' After the pump the window has validated the 5,000; if it shows its price error
                ' and disables OK, the test cancels so the sale returns instead of hanging.
                blnRefused = f.rcPriceError.Visible AndAlso Not f.btnOk.Enabled
                If blnRefused Then f.DialogResult = DialogResult.Cancel Else Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(sale.btnOk))
        Dialogs.Pump(500)
        Assert.Equal("15,000", strHeld)
        Assert.False(blnRefused, "5,000 points refused: " & String.Join(" / ", seen))
        Assert.Contains(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        Dim dtInfo As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT_PAYINFO",
                                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlClient.SqlParameter("@MemberKey", intMemberKey))
        ' 15,000 − 5,000 spent, with nothing earned, leaves 10,000.
        Assert.Equal(10000, CInt(dtInfo.Rows(0)("MemberPoint")))

        ' The account book: an expense today and an income a year ago, both by hand.
        AddAccount(False, "지출-" & strTag, 7000, Today)
        AddAccount(True, "지난수입-" & strTag, 9000, Today.AddYears(-1))
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        ' Ticking this makes the account book list the sales as income rows next to the hand
        ' entries.
        list.chkViewPaymentTF.Checked = True
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        Dim book As List(Of String) = Rows(list.lvPaymentAccount)
        Assert.Contains(book, Function(r) r.Contains("|지출||지출-" & strTag & "||7,000|"))
        ' A's income row shows the member, the mark ○ and the cash method.
        Assert.Contains(book, Function(r) r.Contains("|수입||" & strA & "|") AndAlso r.Contains("|" & strMember & "|○|현금|"))
        Assert.Contains(book, Function(r) r.Contains("|수입||" & strB & "|"))
        Assert.DoesNotContain(book, Function(r) r.Contains("지난수입-"))
        ' Three rows: the expense and the two sales, with last year's income left out.
        Assert.Equal(3, book.Count)
        ' The account status counts one expense of 7,000.
        Assert.Contains("|1|7,000", Rows(list.lvPaymentAccountStatus))

        ' Unpaid: the sale of A only, with its member, and its product's count and sum.
        list.TabControl1.SelectedTab = list.tabUnPay
        ' The tab change starts a load, which is awaited before the keyword is typed.
        WaitFor(list.BackgroundWorker1)
        list.txtSearchKeyword.Text = strTag
        Reload(list)
        Dim unpaid As List(Of String) = Rows(list.lvPaymentUnPay)
        ' Only A has anything unpaid; B was paid in full, so it has no row.
        Assert.Equal(1, unpaid.Count)
        Assert.Contains("|" & strMember & "|", unpaid(0))
        Assert.Contains("|" & strA & "|", unpaid(0))
        Assert.Contains("|3,000|", unpaid(0))
        ' The unpaid status for A reads count 1 and sum 3,000, and B has no status row at all.
        Assert.Contains(strA & "|1|3,000", Rows(list.lvPaymentUnPayStatus))
        Assert.DoesNotContain(Rows(list.lvPaymentUnPayStatus), Function(r) r.StartsWith(strB))

        ' The year's total opens with this year: one row for the member (and the footer), this month's sum and count in its month.
        list.TabControl1.SelectedTab = list.tabPayTotal
        ' The year-total tab loads on selection; the keyword then limits it to this test's member.
        WaitFor(list.BackgroundWorker1)
        list.txtTotalMemberSearch.Text = strTag
        Reload(list)
        ' The footer row starting "합계|" is dropped, so exactly one member row should be left.
        Dim total As List(Of String) = Rows(list.lvPaymentMemberTotal).Where(Function(r) Not r.StartsWith("합계|")).ToList()
        Assert.Equal(1, total.Count)
        Dim cells As String() = total(0).Split("|"c)
        Assert.Equal(strMember, cells(1))
        ' DataTable.Compute sums PayPrice over every sale of the member, which is what the month
        ' cell should show.
        Dim intPaid As Integer = CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT",
                                                                 New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@MemberKey", intMemberKey)).Compute("SUM(PayPrice)", ""))
        ' Month columns come in pairs of sum then count starting at cell 7; in March the sum is
        ' cell 7 + 2×2 = 11 and the count cell 12.
        Assert.Equal(RcUserLib.fnFormatComma(intPaid), cells(7 + (Today.Month - 1) * 2))
        ' The count is 2 because A and B were sold as two lines.
        Assert.Equal("2", cells(8 + (Today.Month - 1) * 2))

        ' 포인트 현황: the deposit and the spend under the member's name.
        list.TabControl1.SelectedTab = list.tabPoint
        ' Changing to the point tab loads it; no keyword is set here.
        WaitFor(list.BackgroundWorker1)
        Dim points As List(Of String) = Rows(list.lvPaymentMemberPoint)
        ' The 15,000 deposit and the −5,000 spend each appear as a row under the member's name.
        Assert.Contains(points, Function(r) r.Contains("|" & strMember & "|") AndAlso r.Contains("|15,000|"))
        Assert.Contains(points, Function(r) r.Contains("|" & strMember & "|") AndAlso r.Contains("|-5,000|"))
        list.ParentForm.Dispose()
    End Sub

    <Fact>
    Public Sub SaleListKeepsToItsMethodAndTheNonMemberListToNonMembers()
        Session.SignIn()
        Dim strC As String = "현금C-" & strTag, strD As String = "무통장D-" & strTag, strE As String = "비회원E-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strC, 4000)
            AddProduct(strD, 6000)
            AddProduct(strE, 8000)
            intMemberKey = AddMember("방법회원-" & strTag)
            ' The non-members' display name, as 비회원 표시명 변경 sets it.
            Dim rename As New frmNonMemberModify()
            rename.Show()
            Dialogs.Pump(300)
            rename.txtNewName.Text = strTag & " 손님"
            Dialogs.Click(rename.btnOk)
            rename.Dispose()
        End Using
        ' The member buys C in cash and D by bank transfer; a non-member (key -1, as the main menu opens the sale) buys E in cash.
        Dim seen As New List(Of String)
        ' Each tuple is the buyer's key, the product and whether to pay by bank transfer; key −1
        ' is the non-member.
        For Each sold In {Tuple.Create(intMemberKey, strC, False), Tuple.Create(intMemberKey, strD, True), Tuple.Create(-1, strE, False)}
            Dim sale As frmMemberPaymentAddNew = OpenSale(sold.Item1)
            Dialogs.Click(Tile(sale.pnlMenu, sold.Item2).txtProductTitle)
            ' The flag is copied to a local so the lambda reads this pass's value.
            Dim blnBank As Boolean = sold.Item3
            WithDialog(Of frmMemberPaymentAddMethod)(seen,
                Sub(f)
                    ' Bank transfer is chosen with btnPayMethod3; without it the window keeps its
                    ' default method.
                    If blnBank Then Dialogs.Click(f.btnPayMethod3)
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(sale.btnOk))
            Dialogs.Pump(300)
        Next
        ' Each of the three sales must have shown its completion message.
        Assert.Equal(3, seen.Where(Function(s) s.Contains("상품 판매가 완료되었습니다")).Count())

        ' 판매 현황 asked for 무통장 lists D alone.
        Dim list As ucPaymentList = OpenList(Function(l) l.tabPayment)
        list.txtPayKeyword.Text = strTag
        ' The method is chosen by its text rather than by a fixed index in the combo.
        list.cboPayMethod.SelectedIndex = list.cboPayMethod.Items.Cast(Of Object)().ToList().FindIndex(Function(i) i.ToString() = "무통장")
        Reload(list)
        Dim lines As List(Of String) = Rows(list.lvPaymentPaymentList)
        ' Only D was paid by transfer, so it is the only line listed.
        Assert.Equal(1, lines.Count)
        Assert.Contains("|" & strD & "|", lines(0))

        ' Every method: the non-member's sale stands under the display name; its receipt reprinted
        ' (영수증 출력) reads E as taxable, as the product is, so the receipt takes its VAT.
        list.cboPayMethod.SelectedIndex = 0
        Reload(list)
        ' An exact cell match is used, because strE is also a substring of other cells.
        Dim itemE As ListViewItem = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(c) c.Text = strE))
        ' The second cell is the buyer's name, which for a non-member is the display name set
        ' above.
        Assert.Equal(strTag & " 손님", itemE.SubItems(1).Text)
        itemE.Selected = True
        Dialogs.Pump(100)
        Using dialogs As New Dialogs()
            ' Reprinting the receipt must open no other window and show no message.
            Dialogs.Click(list.btnPrintPaymentReceipt)
            Dialogs.Pump(300)
            Assert.Empty(dialogs.Seen)
        End Using
        ' The sale's TransactionKey comes from the row's Tag, and its lines are read straight from
        ' the server.
        Dim dtLines As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_TRANSACTION_SELECT",
                                                              New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                              New SqlClient.SqlParameter("@TransactionKey", CInt(RcCode.fnCtype(itemE.Tag).fnCode("TransactionKey"))))
        Assert.True(CBool(dtLines.Rows.Cast(Of DataRow)().Single()("TaxFreeTF")), "reprinted as tax-free")
        ' 발송 on the member's sale C opens its delivery window; the delivery then stands on the sale's line.
        Dim itemC As ListViewItem = list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(c) c.Text = strC))
        ' C is selected before 발송 so the delivery window opens for its sale.
        itemC.Selected = True
        Dialogs.Pump(100)
        WithDialog(Of frmMemberLogisAdd)(seen, Sub(f)
                                                   f.txtLogisNumber.Text = "600" & strTag
                                                   Dialogs.Click(f.btnOk)
                                               End Sub, Sub() Dialogs.Click(list.btnLogisAdd))
        Reload(list)
        ' After a reload, C's line shows the waybill number just entered.
        Assert.Contains(Rows(list.lvPaymentPaymentList), Function(r) r.Contains("|" & strC & "|") AndAlso r.Contains("|600" & strTag & "|"))
        list.ParentForm.Dispose()

        ' 비회원 판매 현황 lists the non-member's sale, not the member's.
        Dim nonMember As New frmNonMemberPaymentList()
        ' The non-member list loads on showing; the pump gives it time to fill.
        nonMember.Show()
        Dialogs.Pump(500)
        Dim sales As List(Of String) = Rows(nonMember.lvNonMemberPaymentList)
        Assert.Contains(sales, Function(r) r.Contains(strE))
        ' Neither of the member's sales may appear in the non-member list.
        Assert.DoesNotContain(sales, Function(r) r.Contains(strC) OrElse r.Contains(strD))
        nonMember.Dispose()
    End Sub

    <Fact>
    Public Sub MemberWindowListsTheMembersOwnPassesAndItsSalesUnderTheirHeaders()
        Session.SignIn()
        Dim strPass As String = "월회원권-" & strTag, strR As String = "소매R-" & strTag
        Dim intMember As Integer, intOther As Integer
        Using New Dialogs()
            ' intPassMonths = 1 makes the pass a month product through rdoProductType2.
            AddProduct(strPass, 150000, 0, 1)
            AddProduct(strR, 20000)
            intMember = AddMember("회원권회원-" & strTag)
            intOther = AddMember("다른회원-" & strTag)
        End Using
        ' The member buys the retail item (판매) and the month pass (the pass window, as 회원권 sells
        ' it); another member buys the pass too.
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMember)
        Dialogs.Click(Tile(sale.pnlMenu, strR).txtProductTitle)
        ' No WithDialog here: the windows the retail sale opens are left to the surrounding
        ' Dialogs.
        Using New Dialogs()
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
        End Using
        For Each intKey As Integer In {intMember, intOther}
            ' The pass window takes the buyer's key; the same steps run once for each member.
            Dim svc As New frmMemberPaymentAddServiceNew(intKey)
            svc.Show()
            Dialogs.Pump(300)
            svc.txtSearchKeyword.Text = strTag
            Dialogs.Click(svc.pnlCategory.Controls.OfType(Of RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
            ' The pass is listed only after btnProductType1 is clicked, so that tab is chosen
            ' before its tile is clicked.
            Dialogs.Click(svc.btnProductType1)
            Dialogs.Pump(200)
            Dialogs.Click(Tile(svc.pnlMenu, strPass).txtProductTitle)
            Using New Dialogs()
                Dialogs.Click(svc.btnOk)
                Dialogs.Pump(500)
            End Using
        Next

        Dim infoBefore As List(Of frmMemberInfo) = Application.OpenForms.OfType(Of frmMemberInfo)().ToList()
        FUNC_MEMBER.fnMemberPopup(Nothing, intMember)
        Dim info As frmMemberInfo = Application.OpenForms.OfType(Of frmMemberInfo)().Except(infoBefore).Single()
        Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
        ' The member window's first load finishes before the tab changes, and the change's own
        ' load is awaited too.
        WaitFor(detail.BackgroundWorker1)
        ' 회원권: the member's own pass, once (not the retail item, not the other member's pass).
        detail.TabControl1.SelectedTab = detail.tabMemberPayNewService
        WaitFor(detail.BackgroundWorker1)
        Dim passes As List(Of String) = Rows(detail.lvPayNewService)
        ' One row: the member's own pass, not the retail item and not the other member's pass.
        Assert.Equal(1, passes.Count)
        ' The row starts with the "기간" type cell, followed by the pass name.
        Assert.StartsWith("기간|" & strPass & "|", passes(0))
        ' 매출: one column per cell, so the retail item stands under 내역 (no shop column with one shop).
        detail.TabControl1.SelectedTab = detail.tabMemberPayTransaction
        WaitFor(detail.BackgroundWorker1)
        ' The header texts are read so that cells can be found by their header instead of by fixed
        ' positions.
        Dim headers As List(Of String) = detail.lvPayNew.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text).ToList()
        Assert.DoesNotContain("매장", headers)
        Dim item As ListViewItem = detail.lvPayNew.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strR))
        ' The retail item's name sits in the cell under the 내역 header.
        Assert.Equal(strR, item.SubItems(headers.IndexOf("내역")).Text)
        info.Dispose()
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
        ' The card-terminal flag is shared static state, so Finally resets it even when an
        ' assertion fails and keeps the other tests from seeing it.
        Try
            Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
            Dialogs.Click(Tile(sale.pnlMenu, strC).txtProductTitle)
            Dim seen As New List(Of String)
            WithDialog(Of frmMemberPaymentAddMethod)(seen,
                Sub(f)
                    ' btnPayMethod2 chooses card payment, which the flag sends to the terminal.
                    Dialogs.Click(f.btnPayMethod2)
                    Dialogs.Click(f.btnOk)
                End Sub,
                Sub() Dialogs.Click(sale.btnOk))
            Dialogs.Pump(300)
            ' The failure message and the question whether to record the sale alone must both have
            ' appeared, and the completion message must not.
            Assert.Contains(seen, Function(s) s.Contains("결제실패"))
            Assert.Contains(seen, Function(s) s.Contains("판매 정보만 등록하시겠습니까"))
            Assert.DoesNotContain(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT",
                                                             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            ' The member has no stored sale afterwards.
            Assert.Equal(0, dt.Rows.Count)
            sale.Dispose()
        Finally
            VARS_KSNET.VAR_KSNET_VALID_TF = False
        End Try
    End Sub

    <Fact>
    Public Sub SaleWithNoProductIsRefused()
        Session.SignIn()
        ' The member comes from a helper that wraps AddMember in its own Dialogs, so this Dialogs
        ' scope holds only the sale's messages.
        Dim sale As New frmMemberPaymentAddNew(AddMemberForEmptySale(), 0, 0, 0, 0)
        Using dialogs As New Dialogs()
            sale.Show()
            Dialogs.Pump(300)
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(200)
            ' OK with an empty cart shows the no-product message.
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("선택한 상품이 없습니다"))
            Assert.NotEqual(DialogResult.OK, sale.DialogResult)
            ' The window stays open with OK still enabled, so the user can add a product and try
            ' again.
            Assert.True(sale.btnOk.Enabled)
        End Using
        sale.Dispose()
    End Sub

    Private Function AddMemberForEmptySale() As Integer
        Using New Dialogs()
            ' Returning inside Using still disposes the Dialogs before the key reaches the caller.
            Return AddMember("빈판매회원-" & strTag)
        End Using
    End Function

    ' A sale paid partly with 3,000 of the member's 10,000 points (none earned) is sent (발송): 배송
    ' 현황 lists the sale's product on its delivery. Refunded, it gives the spent points back.
    <Fact>
    Public Sub DeliveryListsItsSaleAndARefundGivesBackTheSpentPoints()
        Session.SignIn()
        Dim strP As String = "배송P-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strP, 20000)
            intMemberKey = AddMember("배송회원-" & strTag)
            Dim pointAdd As New frmMemberPointAdd(intMemberKey, 0)
            pointAdd.Show()
            Dialogs.Pump(300)
            ' The member holds 10,000 points before the sale.
            pointAdd.txtRegPoint.SetMoneyValue = 10000
            Dialogs.Click(pointAdd.btnOk)
            Dialogs.Pump(300)
            pointAdd.Dispose()
        End Using
        Dim seen As New List(Of String)
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
        Dialogs.Click(Tile(sale.pnlMenu, strP).txtProductTitle)
        WithDialog(Of frmMemberPaymentAddMethod)(seen,
            Sub(f)
                f.chkPointUseTF.Checked = True
                f.txtMemberUsePoint.Text = "3000"
                ' Earning is switched off, so the only change to the points is the 3,000 spent.
                f.chkPointDepositTF.Checked = False
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(sale.btnOk))
        Dialogs.Pump(500)
        Dim fnPoints As Func(Of Integer) = Function() CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT_PAYINFO",
                                                                                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey)).Rows(0)("MemberPoint"))
        ' 10,000 − 3,000 = 7,000.
        Assert.Equal(7000, fnPoints())

        Dim list As ucPaymentList = OpenList(Function(l) l.tabPayment)
        list.txtPayKeyword.Text = strTag
        Reload(list)
        ' The row is looked up again on each call, because every reload rebuilds the list's items.
        Dim fnItem As Func(Of ListViewItem) = Function() list.lvPaymentPaymentList.Items.Cast(Of ListViewItem)().First(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(c) c.Text = strP))
        fnItem().Selected = True
        Dialogs.Pump(100)
        ' 발송 from the selected sale line opens the delivery window, which gets a tagged waybill
        ' number.
        WithDialog(Of frmMemberLogisAdd)(seen, Sub(f)
                                                   f.txtLogisNumber.Text = "700" & strTag
                                                   Dialogs.Click(f.btnOk)
                                               End Sub, Sub() Dialogs.Click(list.btnLogisAdd))
        list.TabControl1.SelectedTab = list.tabLogis
        WaitFor(list.BackgroundWorker1)
        ' The delivery list is searched by the waybill number, so only this delivery matches.
        list.txtLogisKeyword.Text = "700" & strTag
        Reload(list)
        ' The delivery row carries its number and the product of its sale.
        Assert.Contains(Rows(list.lvPaymentLogis), Function(r) r.Contains("|700" & strTag & "|") AndAlso r.Contains("|" & strP & "|"))

        list.TabControl1.SelectedTab = list.tabPayment
        WaitFor(list.BackgroundWorker1)
        ' Going back to the sales tab reloads it, so the row is found and selected again.
        fnItem().Selected = True
        Dialogs.Pump(100)
        Dim strPoint As String = ""
        WithDialog(Of frmMemberRefundAdd)(seen,
            Sub(f)
                ' The refund offers back the 3,000 points spent in the sale.
                strPoint = f.txtRefundPoint.Text
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(list.btnPaymentRefund))
        Assert.Equal("3,000", strPoint)
        Assert.Contains(seen, Function(s) s.Contains("환불 처리가 완료되었습니다"))
        ' After the refund the member is back at 10,000.
        Assert.Equal(10000, fnPoints())
        ' The refund's points count no second time in 판매 현황's 포인트 line.
        Reload(list)
        ' One point line of 3,000; the refund adds no second one.
        Assert.Contains("포인트|1|3,000", Rows(list.lvPaymentPaymentStatus))
        list.ParentForm.Dispose()
    End Sub

    ' A member's coupon (stored by the test's own calls, as the coupon send stores it) is
    ' found for another member only with 다른 회원 쿠폰 사용 가능 ticked; used in the member's sale
    ' (the sale window of 회원 → 판매), it is counted as used and refused the next time.
    <Fact>
    Public Sub CouponUsedInASaleIsRefusedAgainAndAnotherMembersIsFoundWhenTicked()
        Session.SignIn()
        Dim strP As String = "쿠폰상품-" & strTag, strNumber As String = "CP" & strTag
        Dim intMember, intOther As Integer
        Using New Dialogs()
            AddProduct(strP, 10000)
            intMember = AddMember("쿠폰회원-" & strTag)
            intOther = AddMember("쿠폰남-" & strTag)
        End Using
        ' The coupon takes 2,000 off with no rate, a month of validity and no minimum; its key is
        ' the procedure's scalar result.
        Dim intCoupon As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_COUPON_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@CouponKey", 0), New SqlClient.SqlParameter("@CouponTitle", "쿠폰-" & strTag),
                                        New SqlClient.SqlParameter("@SaleRate", 0), New SqlClient.SqlParameter("@SalePrice", 2000),
                                        New SqlClient.SqlParameter("@LimitDate", Now.AddMonths(1)), New SqlClient.SqlParameter("@MinPayPrice", 0)))
        ' The number is issued to intMember only, which is what the other member's lookup tests.
        DBCONN.fnGetExecProcScalar(0, "CS_COUPON_NUMBER_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@CouponKey", intCoupon),
                                   New SqlClient.SqlParameter("@CouponNumber", strNumber), New SqlClient.SqlParameter("@MemberKey", intMember))
        ' The coupon window of a sale of 10,000 for a member: the number checked, the box ticked or not.
        Dim fnCheck = Function(intKey As Integer, blnAny As Boolean) As String
                          ' Each check opens the coupon window for a 10,000 sale, validates the
                          ' number and returns the status text before disposing the window.
                          Dim f As New frmMemberCouponApply(intKey, 10000)
                          f.Show()
                          Dialogs.Pump(200)
                          f.txtCouponNumber.Text = strNumber
                          f.chkAnyMemberTF.Checked = blnAny
                          Dialogs.Click(f.btnCouponValidate)
                          Dim strStatus As String = f.txtCouponStatus.Text
                          f.Dispose()
                          Return strStatus
                      End Function
        ' For another member with the box unticked the number is not found.
        Assert.StartsWith("할인쿠폰이 없습니다", fnCheck(intOther, False))
        ' With the box ticked the same number is found and shows its title and 2,000 discount.
        Assert.Equal("쿠폰-" & strTag & " / 2,000원 할인 쿠폰", fnCheck(intOther, True))

        Dim seen As New List(Of String)
        ' This is the list-based sale window, not the tile-based one that OpenSale opens.
        Dim sale As New frmMemberPaymentAdd(intMember, 0)
        sale.Show()
        Dialogs.Pump(300)
        sale.txtSearchKeyword.Text = strTag
        Dialogs.Click(sale.btnKeywordSearch)
        ' The product is picked by the name in its second cell, then added to the sale.
        sale.lvProduct.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = strP).Selected = True
        Dialogs.Click(sale.btnProductAdd)
        WithDialog(Of frmMemberCouponApply)(seen, Sub(f)
                                                      f.txtCouponNumber.Text = strNumber
                                                      Dialogs.Click(f.btnCouponValidate)
                                                      ' The number is validated before OK, which applies
                                                      ' the coupon to the sale.
                                                      Dialogs.Click(f.btnOk)
                                                  End Sub, Sub() Dialogs.Click(sale.btnCouponApply))
        Using dialogs As New Dialogs()
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        End Using
        sale.Dispose()
        ' The owner's own check now reports the coupon as already used.
        Assert.StartsWith("이미 사용한 할인쿠폰입니다", fnCheck(intMember, False))
        Dim dtCoupon As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_COUPON_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@CouponKey", intCoupon))
        ' The coupon's use count is 1 after the single sale.
        Assert.Equal(1, CInt(dtCoupon.Rows(0)("CouponCountUse")))
    End Sub

    ' A saved coupon (stored as its add window stores it, its period the combo's key 2) is offered
    ' by the issuing window's 쿠폰 가져오기 list with its period, 1개월.
    <Fact>
    Public Sub SavedCouponIsOfferedWithItsPeriod()
        Session.SignIn()
        ' The period is stored as the combo's key 2, as the test's comment says the add window
        ' stores it.
        DBCONN.fnGetExecProcScalar(0, "CS_USER_AUTOCOUPON_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@AutoCouponKey", 0), New SqlClient.SqlParameter("@AutoCouponTitle", "저장쿠폰-" & strTag),
                                   New SqlClient.SqlParameter("@SaleRate", 0), New SqlClient.SqlParameter("@SalePrice", 1000),
                                   New SqlClient.SqlParameter("@LimitDate", 2), New SqlClient.SqlParameter("@MinPayPrice", 0))
        Dim frm As New frmAutoCouponList()
        frm.Show()
        Dialogs.Pump(300)
        Dim row As ListViewItem = frm.lvAutoCoupon.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "저장쿠폰-" & strTag)
        ' The period is the row's last cell, shown as 1개월.
        Assert.Equal("1개월", row.SubItems(row.SubItems.Count - 1).Text)
        frm.Dispose()
    End Sub

    ' A set (its two parts 1 each, stored through the set and part windows) is a tile of
    ' the sale window with 세트 ticked and none with it unticked; sold, it stores its parts as sale rows.
    <Fact>
    Public Sub SetSoldFromTheSaleWindowStoresItsParts()
        Session.SignIn()
        Dim strA As String = "샴푸-" & strTag, strB As String = "린스-" & strTag, strSet As String = "헤어세트-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strA, 8000)
            AddProduct(strB, 6000)
            intMemberKey = AddMember("세트회원-" & strTag)
            ' The set is stored first through its own window, and then looked up to get the key
            ' its parts attach to.
            Dim frmSet As New frmProductAddSet(0)
            frmSet.Show()
            Dialogs.Pump(200)
            frmSet.txtProductName.Text = strSet
            Dialogs.Click(frmSet.btnOk)
            Dialogs.Pump(200)
            frmSet.Dispose()
            ' The keyword matches only this set, and its first row gives its ProductKey.
            Dim intSetKey As Integer = CInt(DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@SearchKeyword", strSet)).Rows(0)("ProductKey"))
            For Each strPart As String In {strA, strB}
                Dim frmPart As New frmProductSetProductAdd With {.intProductKey = intSetKey}
                frmPart.Show()
                Dialogs.Pump(200)
                ' Each part is chosen in the combo by the item whose text is the part's name, with
                ' a count of 1.
                frmPart.cboSetProduct.SelectedItem = frmPart.cboSetProduct.Items.Cast(Of RcCode)().Single(Function(c) c.ToString() = strPart)
                frmPart.txtSetProductCount.Text = "1"
                Dialogs.Click(frmPart.btnOk)
                Dialogs.Pump(200)
                frmPart.Dispose()
            Next
        End Using
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
        ' The set tile is clicked while 세트 is still ticked, so the set is in the cart before the
        ' box changes.
        Dialogs.Click(Tile(sale.pnlMenu, strSet).txtProductTitle)
        Dialogs.Pump(200)
        sale.chkSetProductTF.Checked = False
        Dialogs.Pump(200)
        ' Unticking 세트 removes the set's tile from the menu.
        Assert.DoesNotContain(sale.pnlMenu.Controls.OfType(Of ucProductItem)(), Function(p) p.txtProductTitle.Text = strSet)
        Dim seen As New List(Of String)
        WithDialog(Of frmMemberPaymentAddMethod)(seen, Sub(f) Dialogs.Click(f.btnOk), Sub() Dialogs.Click(sale.btnOk))
        Dialogs.Pump(500)
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey))
        ' OrderBy on a Boolean puts False first, so the part not starting with "린스" comes first
        ' and the order is {strA, strB}.
        Assert.Equal({strA, strB}, dt.Rows.Cast(Of DataRow)().Select(Function(r) r("ProductName").ToString()).OrderBy(Function(n) n.StartsWith("린스")).ToArray())
    End Sub

    ' A product marked 인기 상품 gives the sale window its 인기 상품 group, which lists it
    ' and not a product that isn't marked.
    <Fact>
    Public Sub FavouriteProductIsListedUnderItsGroup()
        Session.SignIn()
        Dim strF As String = "인기-" & strTag, strN As String = "보통-" & strTag
        Using New Dialogs()
            AddProduct(strN, 1000)
            Dim frm As New frmProductAdd(0)
            frm.Show()
            Dialogs.Pump(200)
            frm.txtProductName.Text = strF
            frm.txtProductPrice.SetMoneyValue = 2000
            ' The 인기 상품 box is ticked on this product only.
            frm.chkFavorTF.Checked = True
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
        End Using
        Dim sale As frmMemberPaymentAddNew = OpenSale(-99)
        ' Group tag −2 lists the favourites; the keyword set in OpenSale still limits them to this
        ' test's products.
        Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverButton)().Single(Function(b) CInt(b.Tag) = -2))
        Dialogs.Pump(200)
        ' Exactly one tile, the favourite; the unmarked product at 1,000 is not listed.
        Assert.Equal({strF}, sale.pnlMenu.Controls.OfType(Of ucProductItem)().Select(Function(p) p.txtProductTitle.Text).ToArray())
        sale.Dispose()
    End Sub

    ' A 10회권 refunded whole with 회원권 종료 (ticked as the window opens) ends: 출입 등록
    ' offers it as 만기됨 and offers no refund row, and the card reader takes no visit from it.
    <Fact>
    Public Sub RefundWithPassEndEndsThePassAndOffersNoRefundRow()
        Session.SignIn()
        Dim strPass As String = "10회권-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("환불회원-" & strTag)
        End Using
        ' The pass is stored straight on the server with type 2, a month's period and 10 uses
        ' left.
        Dim intPaymentKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@PaymentKey", 0), New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@ProductName", strPass), New SqlClient.SqlParameter("@ProductType", 2),
                                            New SqlClient.SqlParameter("@PayCount", 1), New SqlClient.SqlParameter("@PayPrice", 100000), New SqlClient.SqlParameter("@PayMethod", "현금"),
                                            New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@PayDate", Now), New SqlClient.SqlParameter("@StartDate", Today),
                                            New SqlClient.SqlParameter("@LimitDate", Today.AddMonths(1)), New SqlClient.SqlParameter("@RemainCount", 10)))
        Using dialogs As New Dialogs()
            Dim refund As New frmMemberRefundAdd(intMemberKey, intPaymentKey)
            refund.Show()
            Dialogs.Pump(300)
            ' The pass-end box is already ticked when the refund window opens.
            Assert.True(refund.chkServiceEndTF.Checked)
            Dialogs.Click(refund.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("환불 처리가 완료되었습니다"))
            refund.Dispose()

            Dim attend As New frmMemberAttendAdd(intMemberKey)
            attend.Show()
            Dialogs.Pump(500)
            ' The combo holds only its placeholder and the pass marked as ended; no refund row is
            ' offered.
            Assert.Equal({"회원권 선택", "[쿠폰] " & strPass & " (만기됨)"}, attend.cboMemberPayment.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray())
            attend.Dispose()
        End Using
        Dim dtCard As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_ATTEND_INSERT_CARD", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlClient.SqlParameter("@MemberInfoKey", intMemberKey), New SqlClient.SqlParameter("@AttendMethod", "CARD"))
        ' A card visit for this member returns −1 in AttendType, which the test takes as no visit
        ' taken from the ended pass.
        Assert.Equal(-1, CInt(dtCard.Rows(0)("AttendType")))
    End Sub

    ' A sale mostly unpaid (30,000 paid, 270,000 unpaid), refunded whole with 20% off
    ' (60,000): the refund is 0원, never a negative one.
    <Fact>
    Public Sub FullRefundDeductionPastThePaidAmountRefundsNothing()
        Session.SignIn()
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("공제회원-" & strTag)
        End Using
        Dim intPaymentKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@PaymentKey", 0), New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@ProductName", "미납상품-" & strTag), New SqlClient.SqlParameter("@ProductType", 0),
                                            New SqlClient.SqlParameter("@PayCount", 1), New SqlClient.SqlParameter("@PayPrice", 30000), New SqlClient.SqlParameter("@UnPayPrice", 270000),
                                            New SqlClient.SqlParameter("@PayMethod", "현금"), New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@PayDate", Now)))
        Using New Dialogs()
            Dim refund As New frmMemberRefundAdd(intMemberKey, intPaymentKey)
            refund.Show()
            Dialogs.Pump(300)
            Dialogs.Click(refund.btnSale20per)
            ' 20% of 300,000 is 60,000, more than the 30,000 paid, so the refund is shown as 0
            ' instead of −30,000.
            Assert.Equal({"60,000", "0"}, {refund.txtRefundSale.Text, refund.txtRefundPrice.Text})
            refund.Dispose()
        End Using
    End Sub

    ' 청구 현황's 일괄 수정 of two bills with 수납자 ticked pays both (they leave the list)
    ' and keeps their 납부 일자, which was not ticked.
    <Fact>
    Public Sub BulkEditPaysTwoBillsAndKeepsAnUntickedField()
        Session.SignIn()
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("청구회원-" & strTag)
        End Using
        ' Both bills are dated three days ago at 10:00, so a changed PayDate would show in the
        ' check at the end.
        Dim dtmPaid As Date = Today.AddDays(-3).AddHours(10)
        For Each strName As String In {"청구A-" & strTag, "청구B-" & strTag}
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@PaymentKey", 0), New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                       New SqlClient.SqlParameter("@ProductName", strName), New SqlClient.SqlParameter("@PayCount", 1),
                                       New SqlClient.SqlParameter("@PayPrice", 5000), New SqlClient.SqlParameter("@PayMethod", "현금"),
                                       New SqlClient.SqlParameter("@SellDate", dtmPaid), New SqlClient.SqlParameter("@PayDate", dtmPaid),
                                       New SqlClient.SqlParameter("@CashCreditTF", True))
        Next
        Dim list As ucPaymentList = OpenList(Function(l) l.tabCashCredit)
        Dim fnMine = Function() list.lvPaymentCashCredit.Items.Cast(Of ListViewItem)().Where(Function(li) li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(c) c.Text.Contains("청구회원-" & strTag))).ToList()
        ' Exactly the two tagged bills are listed for this member.
        Assert.Equal(2, fnMine().Count)
        ' Bills are chosen by their check boxes, not by selection, for the bulk edit.
        fnMine().ForEach(Sub(li) li.Checked = True)
        Dim seen As New List(Of String)
        WithDialog(Of frmCashCreditModify)(seen, Sub(f)
                                                     ' Only the payer box is ticked; every other field,
                                                     ' the pay date among them, should be left alone.
                                                     f.chkPayUserNameTF.Checked = True
                                                     Dialogs.Click(f.btnOk)
                                                 End Sub, Sub() Dialogs.Click(list.btnCashCreditModify))
        ' The edit reloads the list, which is awaited before the bills are looked for again.
        WaitFor(list.BackgroundWorker1)
        ' Paid bills leave the list.
        Assert.Empty(fnMine())
        Dim dtBills As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                              New SqlClient.SqlParameter("@MemberKey", intMemberKey))
        Assert.Equal(2, dtBills.Rows.Count)
        ' Both bills keep the exact 10:00 date they were stored with.
        Assert.All(dtBills.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(dtmPaid, CDate(r("PayDate"))))
        list.ParentForm.Dispose()
    End Sub

    ' The sale window's 견적서 makes the statement of the chosen product (its 규격 read with it).
    <Fact>
    Public Sub QuoteFromTheSaleWindowReadsItsProduct()
        Session.SignIn()
        Dim strP As String = "견적-" & strTag
        Using New Dialogs()
            AddProduct(strP, 3000)
        End Using
        Dim sale As frmMemberPaymentAddNew = OpenSale(-99)
        Dialogs.Click(Tile(sale.pnlMenu, strP).txtProductTitle)
        Dialogs.Pump(200)
        ' A row the statement can't read writes an error report and leaves the statement empty.
        Dim strLog As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RiverControl", "ErrorReport.log")
        ' A missing file counts as length 0, so a file created by the statement also fails the
        ' check.
        Dim fnLength = Function() If(IO.File.Exists(strLog), New IO.FileInfo(strLog).Length, 0L)
        Dim lngFrom As Long = fnLength()
        ' The statement window is closed as soon as it opens; only the log shows whether the
        ' product's row was read.
        WithDialog(Of RiverControl.frmTranReceiptPublish)(New List(Of String), Sub(f) f.Close(), Sub() Dialogs.Click(sale.btnPrint))
        Assert.Equal(lngFrom, fnLength())
        sale.Dispose()
    End Sub

    ' 일반 회계's 계산서 발행 marks the selected entry's 세금계산서 as 발행.
    <Fact>
    Public Sub AccountTaxIssueMarksTheSelectedEntry()
        Session.SignIn()
        ' A 7,000 expense today with no tax flags set.
        AddAccount(False, "계산서-" & strTag, 7000, Today)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        ' The entry's three marks all read ×.
        Assert.Contains("|×|×|×", Rows(list.lvPaymentAccount).Single())
        list.lvPaymentAccount.Items(0).Selected = True
        ' The selected entry's middle mark should change to 발행, and the other two stay ×.
        Dialogs.Click(list.btnStockTaxPub)
        WaitFor(list.BackgroundWorker1)
        Assert.Contains("|×|발행|×", Rows(list.lvPaymentAccount).Single())
    End Sub

    ' A member sale of a product sold with 재고 자동 차감, deleted from the member window,
    ' gives its stock back.
    <Fact>
    Public Sub DeletedSaleGivesItsStockBack()
        Session.SignIn()
        Dim strName As String = "샴푸-" & strTag
        ' The stock count is read straight from the product's detail row on each call.
        Dim fnStock As Func(Of Object, Integer) = Function(key) CInt(DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                               New SqlClient.SqlParameter("@ProductKey", key)).Rows(0)("StockCount"))
        Dim intMember As Integer
        Using New Dialogs()
            intMember = AddMember("재고회원-" & strTag)
        End Using
        ' The product is stored with stock tracking, a count of 18 and automatic deduction on
        ' sale.
        Dim objProduct As Object = DBCONN.fnGetExecProcScalar(0, "CS_USER_PRODUCT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ProductKey", 0),
                                                              New SqlClient.SqlParameter("@ProductName", strName), New SqlClient.SqlParameter("@ProductType", 0), New SqlClient.SqlParameter("@UseTF", True),
                                                              New SqlClient.SqlParameter("@StockTF", True), New SqlClient.SqlParameter("@StockCount", 18), New SqlClient.SqlParameter("@AutoStockOutTF", True))
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMember)
        Dialogs.Click(Tile(sale.pnlMenu, strName).txtProductTitle)
        Using New Dialogs()
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
        End Using
        sale.Dispose()
        ' One sold leaves 18 − 1 = 17.
        Assert.Equal(17, fnStock(objProduct))
        Dim infoBefore As List(Of frmMemberInfo) = Application.OpenForms.OfType(Of frmMemberInfo)().ToList()
        FUNC_MEMBER.fnMemberPopup(Nothing, intMember)
        Dim info As frmMemberInfo = Application.OpenForms.OfType(Of frmMemberInfo)().Except(infoBefore).Single()
        Dim detail As ucMemberInfoDetail = info.UcMemberInfoDetail1
        ' 판매, the first tab, shows its list once the user comes back to it from another.
        For Each tab As TabPage In {detail.tabMemberMemo, detail.tabMemberPayNew}
            WaitFor(detail.BackgroundWorker1)
            detail.TabControl1.SelectedTab = tab
        Next
        WaitFor(detail.BackgroundWorker1)
        ' Mono raises the list's selection event only once the list has its handle.
        Assert.NotEqual(IntPtr.Zero, detail.lvPayNewProduct.Handle)
        ' The sale's row is selected, and the pump lets its selection event run before the menu
        ' acts.
        detail.lvPayNewProduct.Items(0).Selected = True
        Dialogs.Pump(100)
        ' DialogResult.Yes is given to Dialogs for the deletion's question.
        Using New Dialogs(DialogResult.Yes)
            detail.mnuPaymentRemove.PerformClick()
            Dialogs.Pump(500)
        End Using
        info.Dispose()
        ' Deleting the sale puts the stock back to 18.
        Assert.Equal(18, fnStock(objProduct))
    End Sub

    ' An entry of 일반 회계 opens from 거래 내역's 수정 in 수입지출 등록, its edit is saved
    ' on the entry, and 삭제 asks and deletes it.
    <Fact>
    Public Sub AccountEntryIsEditedAndDeletedFromTheList()
        Session.SignIn()
        ' A 12,000 expense today that the test then edits and deletes.
        AddAccount(False, "배송비-" & strTag, 12000, Today)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        ' Mono raises the list's selection event only once the list has its handle.
        Assert.NotEqual(IntPtr.Zero, list.lvPaymentAccount.Handle)
        list.lvPaymentAccount.Items(0).Selected = True
        Dialogs.Pump(100)
        Dim strOpened As String = ""
        WithDialog(Of frmAccountAdd)(New List(Of String), Sub(f)
                                                                ' The detail is read to prove that 수정 opened this
                                                                ' entry.
                                                                strOpened = f.txtAccountDetail.Text
                                                                f.txtPrice.SetMoneyValue = 15000
                                                                Dialogs.Click(f.btnOk)
                                                            End Sub, Sub() Dialogs.Click(list.btnAccountModify))
        WaitFor(list.BackgroundWorker1)
        Assert.Equal("배송비-" & strTag, strOpened)
        ' After the edit the single row shows the new 15,000.
        Assert.Contains("|배송비-" & strTag & "||15,000|", Rows(list.lvPaymentAccount).Single())
        ' The reload cleared the selection, so the row is selected again before deleting.
        list.lvPaymentAccount.Items(0).Selected = True
        Dialogs.Pump(100)
        Using New Dialogs(DialogResult.Yes)
            Dialogs.Click(list.btnAccountRemove)
            WaitFor(list.BackgroundWorker1)
        End Using
        ' The deleted entry no longer appears in the list.
        Assert.Empty(Rows(list.lvPaymentAccount))
        list.ParentForm.Dispose()
    End Sub

    ' 거래 내역's 계산서 발행 on a 입고 row and on a sale marks each row's 세금계산서 as 발행.
    <Fact>
    Public Sub AccountTaxIssueMarksTheSelectedStockAndSaleRows()
        Session.SignIn()
        ' A stock-in row with tax unset, tagged in its memo.
        DBCONN.fnGetExecProcScalar(0, "CS_ACCOUNT_STOCK_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@StockKey", 0),
                                   New SqlClient.SqlParameter("@StockDiv", True), New SqlClient.SqlParameter("@StockCount", 5), New SqlClient.SqlParameter("@StockDate", Now),
                                   New SqlClient.SqlParameter("@PayTF", False), New SqlClient.SqlParameter("@TaxTF", False), New SqlClient.SqlParameter("@EtcMemo", "입고-" & strTag))
        ' A 9,000 sale with no member key, tagged in its product name.
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", 0),
                                   New SqlClient.SqlParameter("@ProductName", "판매-" & strTag), New SqlClient.SqlParameter("@PayCount", 1), New SqlClient.SqlParameter("@PayPrice", 9000),
                                   New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@PayDate", Now))
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        ' Stock rows are listed only with this box ticked.
        list.chkViewStockTF.Checked = True
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        Assert.Equal(2, Rows(list.lvPaymentAccount).Count)
        Assert.DoesNotContain(Rows(list.lvPaymentAccount), Function(r) r.Contains("발행"))
        ' One row at a time: the list picks one.
        For i As Integer = 0 To 1
            list.lvPaymentAccount.Items(i).Selected = True
            Dialogs.Click(list.btnStockTaxPub)
            WaitFor(list.BackgroundWorker1)
        Next
        ' Every row, the stock-in and the sale, now shows 발행.
        Assert.All(Rows(list.lvPaymentAccount), Sub(r) Assert.Contains("|발행|", r))
        list.ParentForm.Dispose()
    End Sub

    ' 거래 내역's 거래처 정보 opens the selected entry's 거래처.
    <Fact>
    Public Sub AccountEntryOpensItsAgent()
        Session.SignIn()
        Dim intAgentKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_AGENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@AgentKey", 0), New SqlClient.SqlParameter("@AgentTitle", "거래처-" & strTag)))
        ' An expense linked to the new agent by its key.
        DBCONN.fnGetExecProcScalar(0, "CS_ACCOUNT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AccountKey", 0),
                                   New SqlClient.SqlParameter("@AccountDiv", False), New SqlClient.SqlParameter("@AgentKey", intAgentKey), New SqlClient.SqlParameter("@AccountDetail", "배송비-" & strTag),
                                   New SqlClient.SqlParameter("@Price", 12000), New SqlClient.SqlParameter("@AccountDate", Now))
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        Assert.NotEqual(IntPtr.Zero, list.lvPaymentAccount.Handle)
        list.lvPaymentAccount.Items(0).Selected = True
        Dialogs.Pump(100)
        Dim strOpened As String = ""
        ' The agent window opened from the entry shows the agent's title and is cancelled without
        ' saving.
        WithDialog(Of frmAgentAdd)(New List(Of String), Sub(f)
                                                            strOpened = f.txtAgentTitle.Text
                                                            f.DialogResult = DialogResult.Cancel
                                                        End Sub, Sub() Dialogs.Click(list.btnAgentDetail))
        Assert.Equal("거래처-" & strTag, strOpened)
        list.ParentForm.Dispose()
    End Sub
    ' 거래 내역 lists an entry, a sale and a 입고 written in that order by their dates, and
    ' its 잔액 runs down that order.
    <Fact>
    Public Sub AccountListRunsItsBalanceByDate()
        Session.SignIn()
        ' The expense is stored first but dated 10:00, after the sale at 9:00 and the stock-in at
        ' 8:00.
        DBCONN.fnGetExecProcScalar(0, "CS_ACCOUNT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AccountKey", 0),
                                   New SqlClient.SqlParameter("@AccountDiv", False), New SqlClient.SqlParameter("@AccountDetail", "배송비-" & strTag),
                                   New SqlClient.SqlParameter("@Price", 12000), New SqlClient.SqlParameter("@AccountDate", Today.AddHours(10)))
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", 0),
                                   New SqlClient.SqlParameter("@ProductName", "판매-" & strTag), New SqlClient.SqlParameter("@PayCount", 1), New SqlClient.SqlParameter("@PayPrice", 50000),
                                   New SqlClient.SqlParameter("@SellDate", Today.AddHours(9)), New SqlClient.SqlParameter("@PayDate", Today.AddHours(9)))
        DBCONN.fnGetExecProcScalar(0, "CS_ACCOUNT_STOCK_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@StockKey", 0),
                                   New SqlClient.SqlParameter("@StockDiv", True), New SqlClient.SqlParameter("@StockCount", 5), New SqlClient.SqlParameter("@PriceSum", 5000),
                                   New SqlClient.SqlParameter("@StockDate", Today.AddHours(8)), New SqlClient.SqlParameter("@PayTF", False), New SqlClient.SqlParameter("@EtcMemo", "입고-" & strTag))
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        list.chkViewStockTF.Checked = True
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        Dim strDay As String = Today.ToString("yyyy-MM-dd ")
        ' Balances run by time: −5,000 at 8:00, then +50,000 gives 45,000 at 9:00, then −12,000
        ' gives 33,000 at 10:00; SubItems(6) is the balance cell.
        Assert.Equal({strDay & "08:00 -5,000", strDay & "09:00 45,000", strDay & "10:00 33,000"},
                     list.lvPaymentAccount.Items.Cast(Of ListViewItem)().Select(Function(li) li.Text & " " & li.SubItems(6).Text))
        list.ParentForm.Dispose()
    End Sub

    ' After 시스템 설정 is saved, a sale in cash with 포인트 적립 and 자동 적립 still earns the program's rate (10%).
    <Fact>
    Public Sub SaleAfterSystemSettingsSavedEarnsItsPoints()
        Session.SignIn()
        Dim intMemberKey As Integer
        Using New Dialogs()
            Dim sys As New frmConfigSystem()
            sys.Show()
            Dialogs.Pump(500)
            ' The system settings are saved unchanged.
            Dialogs.Click(sys.btnOk)
            Dialogs.Pump(300)
            sys.Dispose()
            ' Signing in again reloads the saved settings; the returned object is disposed at
            ' once.
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            AddProduct("샴푸-" & strTag, 10000)
            intMemberKey = AddMember("적립회원-" & strTag)
        End Using
        Dim seen As New List(Of String)
        Dim sale As frmMemberPaymentAddNew = OpenSale(intMemberKey)
        Dialogs.Click(Tile(sale.pnlMenu, "샴푸-" & strTag).txtProductTitle)
        Dialogs.Pump(200)
        WithDialog(Of frmMemberPaymentAddMethod)(seen,
            Sub(f)
                f.chkPointDepositTF.Checked = True
                f.chkAutoPointTF.Checked = True
                Dialogs.Click(f.btnOk)
            End Sub,
            Sub() Dialogs.Click(sale.btnOk))
        Dialogs.Pump(500)
        ' 10% of 10,000 is 1,000 points.
        Assert.Equal(1000, CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT_PAYINFO", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                           New SqlClient.SqlParameter("@MemberKey", intMemberKey)).Rows(0)("MemberPoint")))
    End Sub

    ' 상품 일괄 판매 with 포인트 적립 on and 자동 적립 off deposits the points typed by hand, also when the
    ' product is picked after they were typed (they were set back to 0).
    <Fact>
    Public Sub BulkSaleDepositsThePointsTypedByHand()
        Session.SignIn()
        Using New Dialogs()
            AddProduct("일괄-" & strTag, 10000)
            Dim intMemberKey As Integer = AddMember("일괄회원-" & strTag)
            ' The bulk window reads its targets from a list whose checked items each carry an
            ' RcCode over a row with a MemberKey column.
            Dim dtTarget As New DataTable()
            dtTarget.Columns.Add("MemberKey", GetType(Integer))
            Dim lvTarget As New ListView With {.CheckBoxes = True}
            lvTarget.Items.Add("").Tag = New RcCode("", dtTarget.Rows.Add(intMemberKey))
            lvTarget.Items(0).Checked = True
            Dim frm As New frmMemberPaymentAddAll(lvTarget)
            frm.Show()
            Dialogs.Pump(300)
            frm.chkPointDepositTF.Checked = True
            frm.chkAutoPointTF.Checked = False
            ' The 700 is typed before any product is picked.
            frm.txtProductPoint.SetMoneyValue = 700
            ' Picking the product afterwards resets the typed points, and the test checks the 700
            ' is still deposited.
            frm.lvProduct.Items.Cast(Of ListViewItem)().Single(Function(li) li.SubItems(1).Text = "일괄-" & strTag).Selected = True
            Dialogs.Pump(200)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            ' The member's points equal the 700 typed by hand.
            Assert.Equal(700, CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT_PAYINFO", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                              New SqlClient.SqlParameter("@MemberKey", intMemberKey)).Rows(0)("MemberPoint")))
        End Using
    End Sub

    ' A 50,000 쿠폰 begun today and refunded 일할 with 절사 안함 offers what was paid, not 50,014 (the
    ' daily share was rounded to the won before it was multiplied by the days left).
    <Fact>
    Public Sub ProRataRefundOfAnUnusedCouponOffersNoMoreThanWasPaid()
        Session.SignIn()
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("일할회원-" & strTag)
        End Using
        Dim intPaymentKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@PaymentKey", 0), New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@ProductName", "쿠폰-" & strTag), New SqlClient.SqlParameter("@ProductType", 2),
                                            New SqlClient.SqlParameter("@PayCount", 1), New SqlClient.SqlParameter("@PayPrice", 50000), New SqlClient.SqlParameter("@PayMethod", "현금"),
                                            New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@PayDate", Now), New SqlClient.SqlParameter("@StartDate", Today),
                                            New SqlClient.SqlParameter("@LimitDate", Today.AddDays(34)), New SqlClient.SqlParameter("@RemainCount", 10)))
        Using New Dialogs()
            Dim refund As New frmMemberRefundAdd(intMemberKey, intPaymentKey)
            refund.Show()
            Dialogs.Pump(300)
            ' 일할 is ticked and 절사 unticked, so the refund is the unrounded pro-rata amount.
            refund.rcCalDay.Checked = True
            refund.rcCeiling.Checked = False
            Dialogs.Pump(100)
            ' A coupon begun today refunds what was paid and nothing more.
            Assert.Equal("50,000", refund.txtRefundPrice.Text)
            refund.Dispose()
        End Using
    End Sub
    ' 판매 내역 수정 saved unchanged keeps a 무통장 sale's bank (it stores the bank list's third column).
    <Fact>
    Public Sub SaleEditSavedUnchangedKeepsItsBank()
        Session.SignIn()
        Using New Dialogs()
            Dim intMemberKey As Integer = AddMember("은행회원-" & strTag)
            ' A bank account for transfers, tagged so the sale can name it.
            DBCONN.fnGetExecProcScalar(0, "CS_USER_BANK_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@BankKey", 0),
                                       New SqlClient.SqlParameter("@BankCreditTF", True), New SqlClient.SqlParameter("@BankName", "국민-" & strTag), New SqlClient.SqlParameter("@UseTF", True))
            Dim intPayment As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", 0),
                                       New SqlClient.SqlParameter("@MemberKey", intMemberKey), New SqlClient.SqlParameter("@ProductName", "판매-" & strTag), New SqlClient.SqlParameter("@PayCount", 1),
                                       New SqlClient.SqlParameter("@PayPrice", 12000), New SqlClient.SqlParameter("@PayMethod", "무통장"), New SqlClient.SqlParameter("@PayBank", "국민-" & strTag),
                                       New SqlClient.SqlParameter("@SellDate", Today.AddHours(9)), New SqlClient.SqlParameter("@PayDate", Today.AddHours(9))))
            Dim modify As New frmMemberPaymentModify2(intMemberKey, intPayment)
            modify.Show()
            Dialogs.Pump(500)
            Dialogs.Click(modify.btnOk)
            Dialogs.Pump(300)
            modify.Dispose()
            ' Saving the edit unchanged leaves PayBank as stored.
            Assert.Equal("국민-" & strTag, DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AllMemberTF", True),
                                                                  New SqlClient.SqlParameter("@AllGroupTF", True), New SqlClient.SqlParameter("@PaymentKey", intPayment)).Rows(0)("PayBank").ToString())
        End Using
    End Sub
    ' 판매 내역 수정's 매입 금액, changed and saved, is what the sale answers after (not the product's).
    <Fact>
    Public Sub SaleEditKeepsItsChangedInPrice()
        Session.SignIn()
        Using New Dialogs()
            AddProduct("매입-" & strTag, 12000)
            Dim intProductKey As Integer = CInt(DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                          New SqlClient.SqlParameter("@SearchKeyword", "매입-" & strTag)).Rows(0)("ProductKey"))
            Dim intMemberKey As Integer = AddMember("매입회원-" & strTag)
            ' The sale references the product's key, so the product's price is available alongside
            ' the sale's own.
            Dim intPayment As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", 0),
                                       New SqlClient.SqlParameter("@MemberKey", intMemberKey), New SqlClient.SqlParameter("@ProductKey", intProductKey), New SqlClient.SqlParameter("@PayCount", 1),
                                       New SqlClient.SqlParameter("@PayPrice", 12000), New SqlClient.SqlParameter("@SellDate", Today.AddHours(9)), New SqlClient.SqlParameter("@PayDate", Today.AddHours(9))))
            Dim modify As New frmMemberPaymentModify2(intMemberKey, intPayment)
            modify.Show()
            Dialogs.Pump(500)
            ' The in price is changed to 3,000, below the product's 12,000.
            modify.txtInPrice.SetMoneyValue = 3000
            Dialogs.Click(modify.btnOk)
            Dialogs.Pump(300)
            modify.Dispose()
            ' The sale answers the 3,000 entered, not the product's price.
            Assert.Equal(3000, CInt(DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AllMemberTF", True),
                                                               New SqlClient.SqlParameter("@AllGroupTF", True), New SqlClient.SqlParameter("@PaymentKey", intPayment)).Rows(0)("ProductPriceIn")))
        End Using
    End Sub
    ' 거래 내역 shows a non-member's sale under the non-member's display name as 거래처.
    <Fact>
    Public Sub AccountListNamesTheNonMemberOfASale()
        Session.SignIn()
        InsertSale(-1, "샴푸-" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        list.txtAccountKeyword.Text = strTag
        Reload(list)
        ' The single row's ninth cell, SubItems(8), is the 거래처 and shows the non-members' display
        ' name.
        Assert.Equal(VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER, list.lvPaymentAccount.Items.Cast(Of ListViewItem)().Single().SubItems(8).Text)
        list.ParentForm.Dispose()
    End Sub
    ' 미납 현황 names a non-member's unpaid sale as the other lists do, and finds it by that name.
    <Fact>
    Public Sub UnpaidListNamesAndFindsANonMembersSale()
        Session.SignIn()
        ' A non-member sale of 6,000 paid with 4,000 unpaid.
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", 0),
                                   New SqlClient.SqlParameter("@MemberKey", -1), New SqlClient.SqlParameter("@ProductName", "미납-" & strTag), New SqlClient.SqlParameter("@PayCount", 1),
                                   New SqlClient.SqlParameter("@PayPrice", 6000), New SqlClient.SqlParameter("@UnPayPrice", 4000), New SqlClient.SqlParameter("@SellDate", Now), New SqlClient.SqlParameter("@PayDate", Now))
        Dim list As ucPaymentList = OpenList(Function(l) l.tabUnPay)
        list.txtSearchKeyword.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER
        Reload(list)
        ' The row starts with an empty first cell and the display name, and shows count 1, 0, the
        ' 4,000 unpaid and the 6,000.
        Assert.Contains(Rows(list.lvPaymentUnPay), Function(r) r.StartsWith("|" & VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER & "|") AndAlso r.Contains("|미납-" & strTag & "|1|0|4,000|6,000|"))
        list.ParentForm.Dispose()
    End Sub
    ' 거래 내역's search finds a non-member's sale by the name its 거래처 shows.
    <Fact>
    Public Sub AccountSearchFindsANonMembersSaleByItsName()
        Session.SignIn()
        InsertSale(-1, "린스-" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabAccount)
        list.txtAccountKeyword.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER
        Reload(list)
        ' The search by display name finds the sale, whose name is in SubItems(3).
        Assert.Contains("린스-" & strTag, list.lvPaymentAccount.Items.Cast(Of ListViewItem)().Select(Function(li) li.SubItems(3).Text))
        list.ParentForm.Dispose()
    End Sub
    ' 판매 현황, 배송 현황 and 판매 누계 find a non-member's sale by the name they show for it, as 거래 내역 does.
    <Fact>
    Public Sub SalesDeliveryAndTotalSearchFindANonMembersSaleByItsName()
        Session.SignIn()
        Dim intPayment As Integer = InsertSale(-1, "샴푸-" & strTag)
        AddDelivery(-1, intPayment, "600" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabPayment)
        ' Each tuple is a tab, its search box and its list; the same search runs on all three.
        For Each search In {Tuple.Create(Of TabPage, Control, ListView)(list.tabPayment, list.txtPayKeyword, list.lvPaymentPaymentList),
                            Tuple.Create(Of TabPage, Control, ListView)(list.tabLogis, list.txtLogisKeyword, list.lvPaymentLogis),
                            Tuple.Create(Of TabPage, Control, ListView)(list.tabPayTotal, list.txtTotalMemberSearch, list.lvPaymentMemberTotal)}
            list.TabControl1.SelectedTab = search.Item1
            WaitFor(list.BackgroundWorker1)
            search.Item2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER
            Reload(list)
            ' The second cell of some row in each list shows the display name.
            Assert.Contains(VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER, search.Item3.Items.Cast(Of ListViewItem)().Select(Function(li) li.SubItems(1).Text))
        Next
        list.ParentForm.Dispose()
    End Sub
    ' 판매 누계: the non-member's row totals its sales overall (전체) as it does the year's.
    <Fact>
    Public Sub YearTotalCountsTheNonMembersSalesOverall()
        Session.SignIn()
        InsertSale(-1, "누계-" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabPayTotal)
        ' The non-member's row is the one whose Tag gives MemberKey "-1"; the same index picks its
        ' text from Rows.
        Dim cells As String() = Rows(list.lvPaymentMemberTotal)(list.lvPaymentMemberTotal.Items.Cast(Of ListViewItem)().ToList().FindIndex(Function(li) RcCode.fnCtype(li.Tag).fnCode("MemberKey") = "-1")).Split("|"c)
        Dim intYear As Integer = CInt(cells(31).Replace(",", "")), intAll As Integer = CInt(cells(33).Replace(",", ""))
        ' The year's cell holds at least this test's 10,000 sale, and the overall cell at least
        ' the year's.
        Assert.True(intYear >= 10000 AndAlso intAll >= intYear, String.Join("|", cells))
        list.ParentForm.Dispose()
    End Sub
    ' 배송 현황 → 배송 수정: the delivery edited keeps its sale (판매내역).
    <Fact>
    Public Sub DeliveryEditedFromTheListKeepsItsSale()
        Session.SignIn()
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("배송수정-" & strTag)
        End Using
        Dim intPayment As Integer = InsertSale(intMemberKey, "택배상품-" & strTag)
        Dim seen As New List(Of String)
        AddDelivery(intMemberKey, intPayment, "800" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabLogis)
        list.txtLogisKeyword.Text = "800" & strTag
        Reload(list)
        list.lvPaymentLogis.Items(0).Selected = True
        Dialogs.Pump(100)
        ' The delivery is saved unchanged from 배송 수정.
        WithDialog(Of frmMemberLogisAdd)(seen, Sub(f) Dialogs.Click(f.btnOk), Sub() Dialogs.Click(list.btnLogisModify))
        Reload(list)
        ' The single row still shows its sale's product.
        Assert.Contains("|택배상품-" & strTag & "|", Rows(list.lvPaymentLogis).Single())
        list.ParentForm.Dispose()
    End Sub
    ' 일괄 배송 → 발송 on a non-member's sale: the delivery window takes no member's name or phone.
    <Fact>
    Public Sub BulkDeliveryOfANonMembersSaleTakesNoMembersAddress()
        Session.SignIn()
        Using New Dialogs()
            ' A member exists in the shop, so empty name and phone fields show the window took
            ' none for the non-member.
            AddMember("배송받는-" & strTag)
        End Using
        InsertSale(-1, "일괄-" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabLogisExcel)
        ' Last picks the newest matching row; SubItems(6) holds the product name.
        list.lvLogisExcel.Items.Cast(Of ListViewItem)().Last(Function(li) li.SubItems(6).Text = "일괄-" & strTag).Selected = True
        Dialogs.Pump(100)
        Dim strName As String = Nothing, strMobile As String = Nothing
        WithDialog(Of frmMemberLogisAdd)(New List(Of String), Sub(f)
                                                                  strName = f.txtRcvName.Text : strMobile = f.txtRcvMobile.Text
                                                                  Dialogs.Click(f.btnCancel)
                                                              End Sub, Sub() Dialogs.Click(list.btnLogisLogisAdd))
        ' Both fields are empty, so their concatenation is an empty string.
        Assert.Equal("", strName & strMobile)
        list.ParentForm.Dispose()
    End Sub
    ' 배송 현황 names a non-member's delivery by the non-member's display name, not "(모름)".
    <Fact>
    Public Sub DeliveryListNamesTheNonMemberOfASale()
        Session.SignIn()
        Dim intPayment As Integer = InsertSale(-1, "비회원배송-" & strTag)
        AddDelivery(-1, intPayment, "900" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabLogis)
        list.txtLogisKeyword.Text = "900" & strTag
        Reload(list)
        ' The single row's second cell shows the display name.
        Assert.Equal(VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER, list.lvPaymentLogis.Items.Cast(Of ListViewItem)().Single().SubItems(1).Text)
        list.ParentForm.Dispose()
    End Sub
    ' 판매 누계 shows the non-member's row's 성별 as 모름, not 여.
    <Fact>
    Public Sub YearTotalShowsTheNonMembersGenderUnknown()
        Session.SignIn()
        InsertSale(-1, "성별-" & strTag)
        Dim list As ucPaymentList = OpenList(Function(l) l.tabPayTotal)
        ' The first row whose Tag gives MemberKey "-1" shows 모름 in SubItems(4).
        Assert.Equal("모름", list.lvPaymentMemberTotal.Items.Cast(Of ListViewItem)().First(Function(li) RcCode.fnCtype(li.Tag).fnCode("MemberKey") = "-1").SubItems(4).Text)
        list.ParentForm.Dispose()
    End Sub
    ' 판매 누계's 찾기 lists the keyword's member only.
    <Fact>
    Public Sub YearTotalSearchButtonListsTheKeywordsMemberOnly()
        Session.SignIn()
        Using New Dialogs()
            ' Both sales use the same product, so only the member name tells them apart.
            InsertSale(AddMember("김철수-" & strTag), "누계찾기-" & strTag)
            InsertSale(AddMember("이영희-" & strTag), "누계찾기-" & strTag)
        End Using
        Dim list As ucPaymentList = OpenList(Function(l) l.tabPayTotal)
        list.txtTotalMemberSearch.Text = "김철수-" & strTag
        Dialogs.Click(list.btnTotalMemberSearch)
        WaitFor(list.BackgroundWorker1)
        ' The search lists the searched member's row and one more row whose name cell is empty.
        Assert.Equal({"김철수-" & strTag, ""}, list.lvPaymentMemberTotal.Items.Cast(Of ListViewItem)().Select(Function(li) li.SubItems(1).Text))
        list.ParentForm.Dispose()
    End Sub
End Class
