' Home screen and statistics: the home screen lists the members registered today and
' leaves today's sales out of yesterday's income; the sales statistics count and sum a product's
' sales over the period chosen, and chart them. The statistics tabs, the attendance
' register and the staff board read the rows of their period and kind only.
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Joins the "Program" collection, so these tests run one after another with the other classes of
''' that collection and share its ServerFixture.
''' </summary>
<Collection("Program")>
Public Class HomeStatusTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets its own six hexadecimal
    ''' characters from a fresh Guid. Appended to every name a test creates, they let the assertions
    ''' pick out that test's rows among the rows left by earlier tests and runs.
    ''' </summary>
    Private ReadOnly strTag As String = Guid.NewGuid().ToString("N").Substring(0, 6)
    ''' <summary>
    ''' Kept for its DataFolder, where the weather test writes the weather table before the screen
    ''' reads it.
    ''' </summary>
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Adds a member through the simple member window and returns the key the window reports once
    ''' OK has run. Callers wrap it in a Dialogs, so any message box it raises is answered. A key of
    ''' 0 or less fails the test at once, before a later step can use it.
    ''' </summary>
    Private Shared Function AddMember(strName As String) As Integer
        ' The window is opened with 0, the same argument used wherever a new member is added here.
        Dim frm As New frmMemberAddSimple(0)
        frm.Show()
        ' The window is shown modelessly and nothing else drives its message loop, so these pumps
        ' let its Load and click handlers run.
        Dialogs.Pump(200)
        frm.txtMemberName.Text = strName
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        ' The key is read while the window still exists; it is disposed only after this.
        Dim intKey As Integer = CInt(frm.fnGetMemberKey())
        frm.Dispose()
        Assert.True(intKey > 0, "member not added")
        Return intKey
    End Function

    ' A product of this test's own, and sales of it, as the product and sale windows make them.
    Friend Shared Sub AddProduct(strName As String, intPrice As Integer, Optional strGroup As String = "")
        ' Fills in and accepts the product window for a new product. Asserting OK afterwards
        ' catches a window that refused the input and stayed open.
        Dim frm As New frmProductAdd(0)
        frm.Show()
        Dialogs.Pump(200)
        frm.txtProductName.Text = strName
        frm.txtProductPrice.SetMoneyValue = intPrice
        ' An empty group leaves the group combo as the window set it; otherwise Choose fails the
        ' test when the group is not offered.
        If strGroup <> "" Then Choose(frm.cboProductGroup, strGroup)
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        ' A window that turned the input down keeps a DialogResult other than OK, and the test
        ' stops here.
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        frm.Dispose()
    End Sub

    Friend Shared Sub Sell(intMemberKey As Integer, strProduct As String, Optional strShop As String = "")
        ' Sells one product to a member as a user would: the sale window for intMemberKey is
        ' opened, the product's tile clicked, then OK.
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        ' A Dialogs of its own, so its Seen list holds only this sale's message boxes, among which
        ' the completion message is then required.
        Using dialogs As New Dialogs()
            sale.Show()
            ' The longer pump gives the window time to build its product tiles before one is
            ' looked for.
            Dialogs.Pump(500)
            ' When a shop is named it is chosen by its display text; a name not offered gives -1,
            ' which leaves the combo with no selection.
            If strShop <> "" Then sale.cboShopKey.SelectedIndex = sale.cboShopKey.Items.Cast(Of Object)().ToList().FindIndex(Function(o) o.ToString() = strShop)
            ' Single fails unless exactly one tile carries the product's title, which the tag in
            ' the name makes unique. The tile's title label is the control clicked.
            Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strProduct).txtProductTitle)
            Dialogs.Pump(200)
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            ' The completion text must be among the boxes answered during this sale, or the sale
            ' is taken as not stored.
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        End Using
        sale.Dispose()
    End Sub

    ' A screen as the main window shows it: docked in its container.
    Private Shared Function Host(Of T As Control)(uc As T) As Form
        ' Hosts a screen as the main window would: docked in a 1400 by 850 form, shown, then
        ' pumped for 800 ms so its Load and first background load can start. The caller disposes
        ' the returned form, and the docked screen with it.
        Dim frm As New Form With {.Size = New Drawing.Size(1400, 850)}
        uc.Dock = DockStyle.Fill
        frm.Controls.Add(uc)
        frm.Show()
        Dialogs.Pump(800)
        Return frm
    End Function

    ''' <summary>
    ''' Waits for a screen's background load. The first pump gives the worker time to start, since
    ''' IsBusy is still False before it does; the loop then pumps while it runs, and the last pump
    ''' lets the completion handling, which runs through the message loop, fill the controls.
    ''' </summary>
    Private Shared Sub WaitFor(worker As ComponentModel.BackgroundWorker)
        Dialogs.Pump(300)
        While worker.IsBusy
            Dialogs.Pump(100)
        End While
        Dialogs.Pump(200)
    End Sub

    ' The sales statistics, on the daily tab, for the product strProduct and period choice intDiv:
    ' each series' points that aren't 0, with their places (a point a period, from the first).
    Private Shared Function Points(status As ucStatusPayment, strProduct As String, intDiv As Integer) As Dictionary(Of String, String)
        ' The tests use period choices 0 daily, 1 monthly, 2 hourly and 3 by weekday. Each change
        ' that starts a reload is awaited before the next, so only one background load runs at a
        ' time.
        status.cboStatusDiv.SelectedIndex = intDiv
        WaitFor(status.BackgroundWorker1)
        status.chkStatusB.Checked = True
        status.chkStatusC.Checked = True
        ' The product is chosen by its display text; FindIndex gives -1 when it is not offered.
        status.cboProductDaily.SelectedIndex = status.cboProductDaily.Items.Cast(Of Object)().ToList().FindIndex(Function(o) o.ToString() = strProduct)
        WaitFor(status.BackgroundWorker1)
        ' The search runs only after the period, series boxes and product are all set.
        Dialogs.Click(status.btnSearchDaily)
        WaitFor(status.BackgroundWorker1)
        Dim result As New Dictionary(Of String, String)
        For Each strSeries As String In {"Series3", "Series4"}
            ' Each point becomes index:label=value with its zero-based position, and points of
            ' value 0 are dropped, so only periods with sales remain. On the daily tab, a product
            ' sold twice on the 15th for 24,000 in all gives "14:15일=2" in Series3 and "14:15일=24"
            ' in Series4.
            result(strSeries) = String.Join(" ", status.chartPaymentDaily.Series(strSeries).Points.Select(Function(p As DataPoint, i As Integer) i & ":" & p.AxisLabel & "=" & p.YValues(0)).Where(Function(t) Not t.EndsWith("=0")))
        Next
        Return result
    End Function

    ''' <summary>
    ''' A member added today who buys a product and has two bookings for tomorrow, one of them
    ''' cancelled, checked on the home screen.
    ''' </summary>
    <Fact>
    Public Sub HomeListsTodaysNewMembers()
        Session.SignIn()
        ' Both names carry the test's tag, so the home lists can be searched for this test's rows
        ' alone.
        Dim strName As String = "홈회원-" & strTag
        Dim strProduct As String = "홈상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strProduct, 7000)
            intMemberKey = AddMember(strName)
        End Using
        ' The sale runs outside the Dialogs above because Sell opens its own, whose Seen list it
        ' checks.
        Sell(intMemberKey, strProduct)
        ' Two bookings tomorrow; one is cancelled, and the list of coming bookings leaves it out.
        Dim intKeys As New List(Of Integer)
        For Each intHour As Integer In {10, 11}
            ' The bookings are stored straight through the stored procedure, which returns each
            ' new key as its scalar; they fall tomorrow at 10:00 and at 11:00.
            intKeys.Add(CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_RESERVE_INSERT",
                                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                         New SqlClient.SqlParameter("@ReserveStatus", "예약중"),
                                                         New SqlClient.SqlParameter("@ReserveDate", Today.AddDays(1).AddHours(intHour)))))
        Next
        ' Cancelling the 11:00 booking leaves one live booking, which is why the home list must
        ' hold exactly one entry that starts with the member's name.
        Assert.True(FUNC_RESERVE.fnMemberReserveCancel(intKeys(1), ""))
        ' Built only after every row exists, so its first load reads them all.
        Dim home As New ucHome()
        Using dialogs As New Dialogs()
            Dim frm As Form = Host(home)
            WaitFor(home.BackgroundWorker1)
            Dim names As List(Of String) = home.lvMemberNew.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToList()
            Assert.Contains(strName, names)
            ' The count text is built from the number of names listed, so it must agree with the
            ' list whatever other members were added today.
            Assert.Equal("인원 " & names.Count & "명", home.txtMemberNewCount.Text)
            Assert.Equal(1, home.lvReserve.Items.Cast(Of ListViewItem)().Count(Function(i) i.Text.StartsWith(strName)))
            ' Yesterday's income leaves out today's sale.
            Assert.DoesNotContain(home.lvPayment.Items.Cast(Of ListViewItem)(), Function(i) i.Text.Contains(strProduct))
            ' The month's payment calendar counts today's sale in its income.
            Assert.DoesNotContain("수입 0원", home.txtCalendarStatus.Text)
            ' The message boxes answered while the screen was built and read must not contain this
            ' text.
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            frm.Dispose()
        End Using
    End Sub

    ' The home calendar's member view (F) shows, in a February without a 29th, the
    ' birthday of a member born on 29 February, on the 28th.
    <Fact>
    Public Sub HomeMemberCalendarShowsALeapDayBirthdayInAYearWithout()
        Session.SignIn()
        Dim strName As String = "윤일-" & strTag
        Using New Dialogs()
            Dim add As New frmMemberAddNew()
            add.Show()
            Dialogs.Pump(300)
            add.txtMemberName.Text = strName
            ' Raises the window's Activated handling directly by reflection, as activating the
            ' window would, before the birth month and day are filled in.
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(add, {EventArgs.Empty})
            ReserveTests.SelectText(add.cboBirthMonth, "2월")
            ' Day 29 with month 2 gives a birthday that exists only in leap years.
            add.txtBirthDay.Text = "29"
            Dialogs.Click(add.btnOk)
            Dialogs.Pump(200)
            add.Dispose()
        End Using
        ' The home screen's default view is a user setting; the old value is kept and restored in
        ' Finally, so later tests and runs see it unchanged even when an assertion fails.
        Dim cfg = Global.RenriLia.My.MySettings.Default
        Dim strDefaultWas As String = cfg.CONFIG_HOME_DEFAULT
        cfg.CONFIG_HOME_DEFAULT = "F"
        Try
            ' Looks for the first 28 February that is not before this month's first day and falls
            ' in a year without a 29th. With today in March, this year's February has passed, so
            ' the search moves on to next year, and on again if that year is a leap year.
            Dim dtpFeb As Date = New Date(Today.Year, 2, 28)
            While dtpFeb < New Date(Today.Year, Today.Month, 1) OrElse Date.IsLeapYear(dtpFeb.Year)
                dtpFeb = New Date(dtpFeb.Year + 1, 2, 28)
            End While
            Dim home As New ucHome()
            Using New Dialogs()
                Dim frm As Form = Host(home)
                WaitFor(home.BackgroundWorker1)
                ' One click per month from this month to that February: the years apart times 12,
                ' plus 2, minus this month. From March to next year's February that gives 12 + 2 -
                ' 3 = 11 clicks; from January to this year's February, 1.
                For i As Integer = 1 To (dtpFeb.Year - Today.Year) * 12 + 2 - Today.Month
                    Dialogs.Click(home.btnNextMonth)
                    ' Each month change starts a reload, which is awaited before the next click.
                    WaitFor(home.BackgroundWorker1)
                Next
                ' The member's birthday must appear on the 28th of that February, at midnight.
                Assert.Contains(strName & " 생일@" & dtpFeb.ToString("yyyy-MM-dd 00:00"), ReserveTests.fnSubjects(home.UcCalendar1.getCalendar.Appointments))
                frm.Dispose()
            End Using
        Finally
            cfg.CONFIG_HOME_DEFAULT = strDefaultWas
        End Try
    End Sub

    ''' <summary>
    ''' Two sales today of one 12,000 product, read back from the daily sales statistics.
    ''' </summary>
    <Fact>
    Public Sub SalesStatisticsCountAndSumAProductsSalesOfTheMonth()
        Session.SignIn()
        Dim strProduct As String = "통계상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strProduct, 12000)
            intMemberKey = AddMember("통계회원-" & strTag)
        End Using
        Sell(intMemberKey, strProduct)
        Sell(intMemberKey, strProduct)

        Dim status As New ucStatusPayment()
        Using dialogs As New Dialogs()
            Dim frm As Form = Host(status)
            ' The daily tab is selected and its load awaited before Points changes any choice on
            ' it.
            status.TabControl1.SelectedTab = status.tabPayDaily
            WaitFor(status.BackgroundWorker1)
            ' Daily, this month: today's point holds the two sales and their 24 thousand won.
            Dim daily As Dictionary(Of String, String) = Points(status, strProduct, 0)
            ' The daily choice sets the period's start to the first day of this month.
            Assert.Equal(New Date(Today.Year, Today.Month, 1).ToString("yyyy-MM-dd"), status.dtpPayDaily.fnGetStartDate())
            ' Today's point sits at index Day - 1 because the daily series starts on the 1st: on
            ' the 15th, "14:15일=2". The 24,000 total shows in thousands as 24 in Series4.
            Assert.Equal(Today.Day - 1 & ":" & Today.Day & "일=2", daily("Series3"))
            Assert.Equal(Today.Day - 1 & ":" & Today.Day & "일=24", daily("Series4"))
            ' The summary box must show something other than its zero-count text.
            Assert.NotEqual("0건", status.txtStatusDailyA.Text)
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            frm.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' One 3,000 sale placed by month, by hour and by weekday.
    ''' </summary>
    <Fact>
    Public Sub SalesStatisticsLabelEachPeriodChoice()
        Session.SignIn()
        Dim strProduct As String = "기간상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strProduct, 3000)
            intMemberKey = AddMember("기간회원-" & strTag)
        End Using
        ' The hour is read before the sale, so the hourly assertion accepts either that hour or
        ' the hour at the time of the check, in case the clock passes the hour in between.
        Dim intHour As Integer = Now.Hour
        Sell(intMemberKey, strProduct)

        Dim status As New ucStatusPayment()
        Using New Dialogs()
            Dim frm As Form = Host(status)
            status.TabControl1.SelectedTab = status.tabPayDaily
            WaitFor(status.BackgroundWorker1)
            ' Monthly, hourly and by weekday: the sale lands on this month, its hour and today.
            Assert.Equal(Today.Month - 1 & ":" & Today.Month & "월=1", Points(status, strProduct, 1)("Series3"))
            ' Hourly: the points start at hour 0, so index and label both equal the hour; Series4
            ' holds 3, the 3,000 sale in thousands.
            Assert.Contains(Points(status, strProduct, 2)("Series4"), {intHour & ":" & intHour & "시=3", Now.Hour & ":" & Now.Hour & "시=3"})
            ' By weekday: the index is DayOfWeek, with Sunday as 0, and the label is the character
            ' at that position of the seven-character string; on a Wednesday that is index 3 and
            ' the string's fourth character.
            Assert.Equal(CInt(Today.DayOfWeek) & ":" & "일월화수목금토".Substring(CInt(Today.DayOfWeek), 1) & "=1", Points(status, strProduct, 3)("Series3"))
            frm.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' A member of a new member group buys an 8,000 product; the group and staff tabs read the
    ''' year's months.
    ''' </summary>
    <Fact>
    Public Sub SalesByGroupAndByStaffSumTheYearsMonths()
        Session.SignIn()
        Dim strGroup As String = "통계그룹-" & strTag
        Dim strProduct As String = "그룹상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            DBCONN.fnGetExecProcScalar(0, "CS_USER_GROUP_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@GroupKey", 0), New SqlClient.SqlParameter("@GroupName", strGroup))
            ' The cached group table is reloaded so the member window built next can offer the new
            ' group.
            VARS_COMBO.dtMemberGroup = DBCONN.fnGetExecProcSelect(0, "CS_USER_GROUP_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            AddProduct(strProduct, 8000)
            Dim frm As New frmMemberAddSimple(0)
            frm.Show()
            Dialogs.Pump(200)
            frm.txtMemberName.Text = "그룹회원-" & strTag
            ' The group is picked by its display text from the window's group combo.
            frm.cboMemberGroup.SelectedIndex = frm.cboMemberGroup.Items.Cast(Of Object)().ToList().FindIndex(Function(o) o.ToString() = strGroup)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            intMemberKey = CInt(frm.fnGetMemberKey())
            frm.Dispose()
        End Using
        Sell(intMemberKey, strProduct)

        Dim status As New ucStatusPayment()
        Using dialogs As New Dialogs()
            Dim frm As Form = Host(status)
            WaitFor(status.BackgroundWorker1)
            ' By group: the group's row holds the sale's 8 thousand won in this month and the year.
            status.TabControl1.SelectedTab = status.tabPayGroup
            WaitFor(status.BackgroundWorker1)
            ' Single fails unless exactly one row carries the group's name.
            Dim row As ListViewItem = status.lvPayGraphGroup.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strGroup)
            ' Column 0 holds the group's name, columns 1 to 12 the months and column 13 the year,
            ' so this month's value is SubItems(Today.Month): column 6 in June. The 8,000 sale
            ' shows as 8, in thousands.
            Assert.Equal("8", row.SubItems(Today.Month).Text)
            Assert.Equal("8", row.SubItems(13).Text)
            ' The chart's points start at January, so this month's point is Points(Month - 1).
            Assert.Contains(status.chartGroup.Series.Cast(Of Series)(), Function(se) se.LegendText = strGroup AndAlso se.Points(Today.Month - 1).YValues(0) = 8)
            ' By staff: the year's sales by who took them, with their totals row.
            status.TabControl1.SelectedTab = status.tabPayUser
            WaitFor(status.BackgroundWorker1)
            ' The staff tab ends with its totals row, and at least one staff row must come before
            ' it.
            Assert.Equal("합계", status.lvPayGraphUser.Items.Cast(Of ListViewItem)().Last().Text)
            Assert.True(status.lvPayGraphUser.Items.Count > 1)
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            frm.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' A sale and a ledger expense of today; the day's detail window and the payment calendar must
    ''' agree on the day's income.
    ''' </summary>
    <Fact>
    Public Sub PaymentCalendarDayMatchesThatDaysDetail()
        Session.SignIn()
        Dim strProduct As String = "정산상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strProduct, 6000)
            intMemberKey = AddMember("정산회원-" & strTag)
            ' A ledger expense of the day, as the account window stores it.
            DBCONN.fnGetExecProcScalar(0, "CS_ACCOUNT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@AccountKey", 0), New SqlClient.SqlParameter("@AccountDiv", False), New SqlClient.SqlParameter("@AccountDetail", "재료비-" & strTag), New SqlClient.SqlParameter("@Price", 3000), New SqlClient.SqlParameter("@AccountDate", Now), New SqlClient.SqlParameter("@PayDate", Now), New SqlClient.SqlParameter("@PayTF", True))
        End Using
        Sell(intMemberKey, strProduct)

        Using New Dialogs()
            ' The day's detail lists the day's sales only, with their total.
            Dim detail As New frmStatusPaymentDetail(Today)
            detail.Show()
            Dialogs.Pump(300)
            Assert.Contains(detail.lvPayment.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(2).Text = strProduct)
            ' The detail's total is the first word of its total text and is compared below with
            ' the calendar's income column.
            Dim strTotal As String = detail.txtTotal.Text.Split(" "c)(0)
            detail.Dispose()
            ' Yesterday's detail must not list today's sale, which shows that the detail keeps to
            ' its one day.
            Dim before As New frmStatusPaymentDetail(Today.AddDays(-1))
            before.Show()
            Dialogs.Pump(300)
            Assert.DoesNotContain(before.lvPayment.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(2).Text = strProduct)
            before.Dispose()

            ' The sales statistics' payment calendar: today's one row holds that total as income
            ' and the expense as spending.
            Dim status As New ucStatusPayment()
            Dim frm As Form = Host(status)
            WaitFor(status.BackgroundWorker1)
            ' Exactly one calendar row may carry today's day number; its column 1 is income and
            ' column 2 spending.
            Dim dayRow As ListViewItem = Assert.Single(status.lvStatusPayment.Items.Cast(Of ListViewItem)(), Function(i) i.Text = Today.Day.ToString())
            Assert.Equal(strTotal, dayRow.SubItems(1).Text)
            ' Spending must equal the 3,000 expense stored above, so no other spending of the day
            ' may be shown.
            Assert.Equal("3,000", dayRow.SubItems(2).Text)
            frm.Dispose()
        End Using
    End Sub

    ' The home payment calendar counts an income entered by hand in the account book, as it does
    ' an expense.
    <Fact>
    Public Sub HomePaymentCalendarCountsAHandIncome()
        Session.SignIn()
        Using New Dialogs()
            ' The account window is opened with True for this entry of 5,000, stored by the
            ' window's own OK button.
            Dim entry As New frmAccountAdd(True)
            entry.Show()
            Dialogs.Pump(200)
            entry.txtAccountDetail.Text = "수기수입-" & strTag
            entry.txtPrice.SetMoneyValue = 5000
            Dialogs.Click(entry.btnOk)
            Dialogs.Pump(200)
            entry.Dispose()
            Dim home As New ucHome()
            Dim frm As Form = Host(home)
            WaitFor(home.BackgroundWorker1)
            ' The whole text is compared, so any other income or spending in the shown period
            ' would make it fail.
            Assert.Equal("수입 5,000원 / 지출 0원", home.txtCalendarStatus.Text)
            frm.Dispose()
        End Using
    End Sub

    ' A stock purchase (입고) counts in the home payment calendar's expense, as 거래 내역 counts it.
    <Fact>
    Public Sub HomePaymentCalendarCountsAStockPurchase()
        Session.SignIn()
        Dim strProduct As String = "입고상품-" & strTag
        Using New Dialogs()
            AddProduct(strProduct, 6000)
            ' The new product's key is found by searching its tagged name and taking the first
            ' row.
            Dim dtProduct As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@SearchKeyword", strProduct))
            Dim stock As New frmProductStockAdd(CInt(dtProduct.Rows(0)("ProductKey")), True)
            stock.Show()
            Dialogs.Pump(300)
            ' The price-input box is ticked before the unit price is set; 4,000 a unit times a
            ' count of 2 gives the 8,000 expected as spending.
            stock.chkPriceInputTF.Checked = True
            stock.txtPriceOne.SetMoneyValue = 4000
            stock.txtProductCount.Text = "2"
            Dialogs.Click(stock.btnOk)
            Dialogs.Pump(300)
            stock.Dispose()
            Dim home As New ucHome()
            Dim frm As Form = Host(home)
            WaitFor(home.BackgroundWorker1)
            ' Income must stay 0: the purchase counts as spending only.
            Assert.Equal("수입 0원 / 지출 8,000원", home.txtCalendarStatus.Text)
            frm.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CounselStatisticsPeriodChoicesSetTheRange()
        Session.SignIn()
        Dim status As New ucStatusCounsel()
        Using New Dialogs()
            Dim frm As Form = Host(status)
            WaitFor(status.BackgroundWorker1)
            ' Monthly: this month; hourly and by weekday: this week, Sunday to Saturday.
            status.cboStatusDiv.SelectedIndex = 1
            WaitFor(status.BackgroundWorker1)
            Dim dteFirst As New Date(Today.Year, Today.Month, 1)
            Assert.Equal(dteFirst.ToString("yyyy-MM-dd") & "~" & dteFirst.AddMonths(1).AddDays(-1).ToString("yyyy-MM-dd"), status.dtpBookingDaily.fnGetStartDate() & "~" & status.dtpBookingDaily.fnGetEndDate())
            status.cboStatusDiv.SelectedIndex = 2
            WaitFor(status.BackgroundWorker1)
            ' Index 2 sets this week: DayOfWeek counts days since Sunday, so a Wednesday (3) steps
            ' back 3 days to Sunday, and the week ends six days later, on Saturday.
            Dim dteSunday As Date = Today.AddDays(-CInt(Today.DayOfWeek))
            Assert.Equal(dteSunday.ToString("yyyy-MM-dd") & "~" & dteSunday.AddDays(6).ToString("yyyy-MM-dd"), status.dtpBookingDaily.fnGetStartDate() & "~" & status.dtpBookingDaily.fnGetEndDate())
            frm.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Three sales of a 5,000 product, two at one shop and one at the other, read back by shop and
    ''' month.
    ''' </summary>
    <Fact>
    Public Sub SalesByShopSumEachShopsMonths()
        Session.SignIn()
        Dim strShopA As String = "가점-" & strTag
        Dim strShopB As String = "나점-" & strTag
        Dim strProduct As String = "매장상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            ' A head office with two shops (as My Page adds them), the shop list reloaded as at sign-in.
            For Each strShop As String In {strShopA, strShopB}
                DBCONN.fnGetExecProcScalar(0, "CS_USER_SHOPINFO_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ShopKey", 0), New SqlClient.SqlParameter("@ShopName", strShop))
            Next
            ' The shop cache is reloaded so the sale window offers the two new shops.
            VARS_COMBO.dtShop = DBCONN.fnGetExecProcSelect(0, "CS_USER_SHOPINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@RemoveTF", -1))
            AddProduct(strProduct, 5000)
            intMemberKey = AddMember("매장회원-" & strTag)
        End Using
        ' The first two sales go to the first shop and the third to the other, so the two rows
        ' must differ.
        Sell(intMemberKey, strProduct, strShopA)
        Sell(intMemberKey, strProduct, strShopA)
        Sell(intMemberKey, strProduct, strShopB)

        Dim status As New ucStatusPaymentForShop()
        Using dialogs As New Dialogs()
            Dim frm As Form = Host(status)
            WaitFor(status.BackgroundWorker1)
            ' All shops first, then each shop with its twelve months, in thousands.
            Dim rows As List(Of ListViewItem) = status.lvPayGraphProduct.Items.Cast(Of ListViewItem)().ToList()
            ' The row for all shops comes first.
            Assert.Equal("전체", rows(0).Text)
            ' Columns 1 to 12 are the months, so this month is SubItems(Today.Month): the first
            ' shop's two sales give 10 and the other shop's one sale gives 5, in thousands. Column
            ' 14 holds the unit text.
            Assert.Equal("10", rows.Single(Function(i) i.Text = strShopA).SubItems(Today.Month).Text)
            Assert.Equal("5", rows.Single(Function(i) i.Text = strShopB).SubItems(Today.Month).Text)
            Assert.Equal("천원", rows.Single(Function(i) i.Text = strShopB).SubItems(14).Text)
            ' A shop chosen in the list is charted beside all shops.
            rows.Single(Function(i) i.Text = strShopA).Selected = True
            Dialogs.Pump(300)
            Assert.Equal(strShopA, status.chartPaymentMonth.Series("Series1").LegendText)
            ' The chosen shop's point for this month sits at index Month - 1 and holds 10.
            Assert.Equal(10.0, status.chartPaymentMonth.Series("Series1").Points(Today.Month - 1).YValues(0))
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            frm.Dispose()
        End Using
    End Sub
    ' A member as the simple member window adds them, with gender 1 (남) or 0 (여).
    Private Shared Function AddMember(strName As String, blnMale As Boolean) As Integer
        Dim frm As New frmMemberAddSimple(0)
        frm.Show()
        Dialogs.Pump(200)
        frm.txtMemberName.Text = strName
        ' Third is the switch position used here for a male member and Off for a female one.
        frm.rsGender.fnSelected = If(blnMale, RiverControl.rcSwitch.OnOff.Third, RiverControl.rcSwitch.OnOff.Off)
        Dialogs.Click(frm.btnOk)
        Dialogs.Pump(200)
        Dim intKey As Integer = CInt(frm.fnGetMemberKey())
        frm.Dispose()
        Assert.True(intKey > 0, "member not added")
        Return intKey
    End Function

    Private Shared Function Proc(strProc As String, ParamArray values As Object()) As Object
        Dim params As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)}
        For i As Integer = 0 To values.Length - 1 Step 2
            params.Add(New SqlClient.SqlParameter("@" & values(i).ToString(), values(i + 1)))
        Next
        Return DBCONN.fnGetExecProcScalar(0, strProc, params.ToArray())
    End Function

    ''' <summary>
    ''' Joins each point as label=value and sorts the texts, so the assertion holds whatever order
    ''' the chart adds its points in; two points give, for example, "남=70000 여=70000".
    ''' </summary>
    Private Shared Function Labels(se As Series) As String
        Return String.Join(" ", se.Points.Select(Function(p As DataPoint) p.AxisLabel & "=" & p.YValues(0)).OrderBy(Function(t) t))
    End Function

    ''' <summary>
    ''' Rows inside and outside the period for each statistics tab, together with today's sales,
    ''' read back one tab at a time.
    ''' </summary>
    <Fact>
    Public Sub StatisticsTabsReadTheSalesAndMembersOfTheirPeriod()
        Session.SignIn()
        Dim strA As String = "통계권A-" & strTag
        Dim strB As String = "통계권B-" & strTag
        Dim intKim, intLee As Integer
        Using New Dialogs()
            AddProduct(strA, 50000)
            AddProduct(strB, 70000)
            intKim = AddMember("김남-" & strTag, True)
            intLee = AddMember("이여-" & strTag, False)
            ' Rows the periods leave out: a member of last year, a sale of two months ago, a pass
            ' that runs out next month; and a day's expense.
            Proc("CS_MEMBER_INSERT", "MemberKey", 0, "MemberName", "작년회원-" & strTag, "Gender", 1, "RegDate", Now.AddYears(-1))
            ' A plain sale dated two months ago, outside this month.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intLee, "ProductName", "지난권-" & strTag, "ProductType", 0, "PayPrice", 9000, "SellDate", Now.AddMonths(-2), "PayDate", Now.AddMonths(-2), "LimitDate", Now.AddMonths(-2))
            ' A pass that runs out today, the one pass the expiring-passes tab must list.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intLee, "ProductName", "만기권-" & strTag, "ProductType", 1, "PayPrice", 30000, "SellDate", Now.AddMonths(-2), "PayDate", Now.AddMonths(-2), "LimitDate", Today)
            ' A pass that runs out on the first of next month: on the 17th, one month on less 16
            ' days gives next month's 1st, so the expiring tab leaves it out.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intLee, "ProductName", "다음권-" & strTag, "ProductType", 1, "PayPrice", 40000, "SellDate", Now.AddMonths(-2), "PayDate", Now.AddMonths(-2), "LimitDate", Today.AddMonths(1).AddDays(1 - Today.Day))
            ' The male member's pass, bought now for 20,000, which counts in today's income and
            ' among the passes bought this month.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intKim, "ProductName", "재등록권-" & strTag, "ProductType", 1, "PayPrice", 20000, "SellDate", Now, "PayDate", Now, "LimitDate", Today.AddMonths(2))
            Proc("CS_ACCOUNT_INSERT", "AccountKey", 0, "AccountDiv", False, "AccountDetail", "재료비-" & strTag, "Price", 3000, "AccountDate", Now, "PayDate", Now, "PayTF", True)
            ' Kim's age range, which the new members' list names.
            Proc("CS_MEMBER_UPDATE_ALL", "MemberKey", intKim, "AgeRange", Proc("CS_CFG_AGERANGE_INSERT", "AgeRangeKey", 0, "AgeRangeName", "20대-" & strTag), "AgeRangeTF", True)
        End Using
        Sell(intKim, strA)
        Sell(intLee, strB)

        Using dialogs As New Dialogs()
            ' Sales: the day's balance is its own income less its spending; the pies sum the
            ' period's sales by the buyer's gender.
            Dim pay As New ucStatusPayment()
            Dim frm As Form = Host(pay)
            WaitFor(pay.BackgroundWorker1)
            Dim dayRow As ListViewItem = pay.lvStatusPayment.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = Today.Day.ToString())
            ' Today's income is the 20,000 pass plus the 50,000 and 70,000 sales, 140,000;
            ' spending is the 3,000 expense; the balance is 140,000 - 3,000 = 137,000.
            Assert.Equal({"140,000", "3,000", "137,000"}, {dayRow.SubItems(1).Text, dayRow.SubItems(2).Text, dayRow.SubItems(3).Text})
            pay.TabControl1.SelectedTab = pay.tabPayGraph
            WaitFor(pay.BackgroundWorker1)
            ' By gender: the male member's 50,000 sale and 20,000 pass make 70,000, and the female
            ' member's 70,000 sale the same; her sales of two months ago fall outside the period.
            Assert.Equal("남=70000 여=70000", Labels(pay.chartGender.Series("Series1")))
            frm.Dispose()

            ' Members: two this month and one of last year, by gender and month; the passes that
            ' run out this month.
            Dim mem As New ucStatusMember()
            frm = Host(mem)
            WaitFor(mem.BackgroundWorker1)
            mem.TabControl1.SelectedTab = mem.TabPage3
            WaitFor(mem.BackgroundWorker1)
            ' Members by gender: the male member and last year's member stored with gender 1 make
            ' two, and the female member one.
            Assert.Equal("남자=2 여자=1", Labels(mem.Chart1.Series("Series1")))
            mem.TabControl1.SelectedTab = mem.tabMonthMember
            WaitFor(mem.BackgroundWorker1)
            ' This month's row is found by its month label, and its columns 1 and 3 are compared.
            Dim monthRow As ListViewItem = mem.lvStatusMemberMonthly.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = Today.Month & "월")
            Assert.Equal({"3", "2"}, {monthRow.SubItems(1).Text, monthRow.SubItems(3).Text})
            mem.TabControl1.SelectedTab = mem.tabPaymentSecede
            WaitFor(mem.BackgroundWorker1)
            Dim passes As List(Of ListViewItem) = mem.lvStatusPaymentSecede.Items.Cast(Of ListViewItem)().ToList()
            ' Single: the pass running out today is the only row; next month's pass and the plain
            ' sale of two months ago are left out.
            Dim pass As ListViewItem = Assert.Single(passes)
            Assert.Equal("이여-" & strTag, pass.SubItems(1).Text)
            Assert.Contains(pass.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text.EndsWith("만기권-" & strTag))
            Assert.Contains(pass.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = "30,000")
            ' The passes bought this month (not the plain sales, nor the passes of before).
            mem.TabControl1.SelectedTab = mem.tabPaymentRe
            WaitFor(mem.BackgroundWorker1)
            ' Single: only the pass sold now to the male member; the plain sales and the passes
            ' sold two months ago are left out.
            pass = Assert.Single(mem.lvStatusPaymentRe.Items.Cast(Of ListViewItem)())
            Assert.Equal("김남-" & strTag, pass.SubItems(1).Text)
            Assert.Contains(pass.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text.EndsWith("재등록권-" & strTag))
            ' The members whose membership ended this month (not the one that ended last year).
            Proc("CS_MEMBER_INSERT", "MemberKey", 0, "MemberName", "만기회원-" & strTag, "EndTF", True, "EndDate", Now, "RegDate", Now.AddYears(-1))
            ' Stored after the screen loaded, like the row above; switching to the tab reloads it,
            ' so both are read, and only the one whose membership ended now may be listed.
            Proc("CS_MEMBER_INSERT", "MemberKey", 0, "MemberName", "지난만기-" & strTag, "EndTF", True, "EndDate", Now.AddYears(-1), "RegDate", Now.AddYears(-2))
            mem.TabControl1.SelectedTab = mem.tabMemberSecede
            WaitFor(mem.BackgroundWorker1)
            Assert.Equal("만기회원-" & strTag, Assert.Single(mem.lvStatusMemberSecede.Items.Cast(Of ListViewItem)()).SubItems(1).Text)
            ' The month's new members, with their age range's name.
            mem.TabControl1.SelectedTab = mem.tabMemberNew
            WaitFor(mem.BackgroundWorker1)
            Dim kim As ListViewItem = mem.lvStatusMemberNew.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = "김남-" & strTag)
            ' Column 6 of the new members' list names the age range set on the male member above.
            Assert.Equal("20대-" & strTag, kim.SubItems(6).Text)
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            frm.Dispose()
        End Using
    End Sub
    ''' <summary>
    ''' Selects an item by its display text; when none matches, the test fails with every offered
    ''' text joined by "/" in its message.
    ''' </summary>
    Private Shared Sub Choose(cbo As ComboBox, strText As String)
        cbo.SelectedIndex = cbo.Items.Cast(Of Object)().ToList().FindIndex(Function(o) o.ToString() = strText)
        Assert.True(cbo.SelectedIndex >= 0, strText & " not offered: " & String.Join("/", cbo.Items.Cast(Of Object)()))
    End Sub

    <Fact>
    Public Sub CounselAndBookingStatisticsCountEachKindByMonthOfTheYear()
        Session.SignIn()
        Dim strDiv As String = "상담A-" & strTag
        Dim strType As String = "유형A-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("통계상담-" & strTag)
            ' Two counsel divisions, so that rows of each can be stored and only the chosen one
            ' counted.
            Proc("CS_USER_COUNSELDIV_INSERT", "CounselDivKey", 0, "CounselDivName", strDiv)
            Proc("CS_USER_COUNSELDIV_INSERT", "CounselDivKey", 0, "CounselDivName", "상담B-" & strTag)
            Dim intTypeKey As Integer = CInt(Proc("CS_USER_RESERVETYPE_INSERT", "ReserveTypeKey", 0, "ReserveTypeName", strType))
            ' The booking-type cache is reloaded so the booking statistics can offer the new type.
            VARS_COMBO.dtReserveType = DBCONN.fnGetExecProcSelect(0, "CS_USER_RESERVETYPE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            ' Two of the kind this month; one of last year and one of another kind are left out.
            For Each pair In {Tuple.Create(strDiv, Now), Tuple.Create(strDiv, Now), Tuple.Create(strDiv, Now.AddYears(-1)), Tuple.Create("상담B-" & strTag, Now)}
                ' Counsels: the chosen division twice now and once a year ago, and the other
                ' division once now.
                Proc("CS_MEMBER_COUNSEL_INSERT", "CounselKey", 0, "MemberKey", intMemberKey, "CounselDivName", pair.Item1, "RegDate", pair.Item2)
            Next
            Dim intKeys As New List(Of Integer)
            For Each dtm As Date In {Now, Now, Now.AddYears(-1), Now.AddMonths(-1)}
                ' Bookings of the new type: two now, one a year ago and one a month ago; the keys
                ' are kept for cancelling.
                intKeys.Add(CInt(Proc("CS_MEMBER_RESERVE_INSERT", "ReserveKey", 0, "MemberKey", intMemberKey, "ReserveTypeKey", intTypeKey, "ReserveStatus", "예약중", "ReserveDate", dtm)))
            Next
            ' The cancel reasons of this month: one booking cancelled now; the one of last month and
            ' the bookings still held are left out.
            Assert.True(FUNC_RESERVE.fnMemberReserveCancel(intKeys(0), "사정-" & strTag))
            ' Both cancels are made now; only the booking's own date tells them apart.
            Assert.True(FUNC_RESERVE.fnMemberReserveCancel(intKeys(3), "변경-" & strTag))
        End Using

        Using dialogs As New Dialogs()
            Dim counsel As New ucStatusCounsel()
            Dim frm As Form = Host(counsel)
            WaitFor(counsel.BackgroundWorker1)
            Choose(counsel.cboCounselStatusDiv1, strDiv)
            counsel.TabControl1.SelectedTab = counsel.tabStatusDiv
            WaitFor(counsel.BackgroundWorker1)
            Dim months As List(Of Double) = counsel.chartStatusDiv.Series("Series1").Points.Select(Function(p As DataPoint) p.YValues(0)).ToList()
            Assert.Equal(12, months.Count)
            ' Twelve points, one per month from January: this month's holds the two counsels of
            ' now, and the total of 2 shows that neither the year-old counsel nor the other
            ' division was counted.
            Assert.Equal(2.0, months(Today.Month - 1))
            Assert.Equal(2.0, months.Sum())
            frm.Dispose()

            Dim reserve As New ucStatusReserve()
            frm = Host(reserve)
            WaitFor(reserve.BackgroundWorker1)
            Choose(reserve.cboReserveType1, strType)
            reserve.TabControl1.SelectedTab = reserve.tabStatusType
            WaitFor(reserve.BackgroundWorker1)
            months = reserve.chartStatusType.Series("Series1").Points.Select(Function(p As DataPoint) p.YValues(0)).ToList()
            Assert.Equal(2.0, months(Today.Month - 1))
            ' Bookings of the year: the two of now and the one of last month, 3 in all; in January
            ' last month belongs to last year, which leaves 2. The cancelled booking of now still
            ' counts in this month's 2.
            Assert.Equal(If(Today.Month = 1, 2.0, 3.0), months.Sum())
            reserve.TabControl1.SelectedTab = reserve.tabStatusCancel
            WaitFor(reserve.BackgroundWorker1)
            ' Cancel reasons: only the reason of the booking dated now, counted once; the reason
            ' given for last month's booking is left out, though both were cancelled at the same
            ' time.
            Assert.Equal("사정-" & strTag & "=1", Labels(reserve.chartStatusCancel.Series("Series1")))
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
            frm.Dispose()
        End Using
    End Sub
    <Fact>
    Public Sub AttendanceRegisterAndStaffBoardCountEachMemberAndRead()
        Session.SignIn()
        Dim strKim As String = "출석김-" & strTag
        Dim strLee As String = "출석이-" & strTag
        Dim intKim, intLee As Integer
        Using New Dialogs()
            intKim = AddMember(strKim)
            intLee = AddMember(strLee)
            ' Kim checks in twice today (at two times: a second check-in at the same time is
            ' refused); Lee only last month, which the register of this month leaves out.
            For Each pair In {Tuple.Create(intKim, Now), Tuple.Create(intKim, Today.AddSeconds(1)), Tuple.Create(intLee, Now.AddMonths(-1))}
                ' Check-ins: the first member now and at 00:00:01 today, a time of its own, and
                ' the second member a month ago.
                Proc("CS_MEMBER_ATTEND_INSERT", "AttendKey", 0, "MemberKey", pair.Item1, "AttendType", 0, "AttendDate", pair.Item2)
            Next
            ' Kim holds a pass; Lee has bought a plain item only.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intKim, "ProductName", "출석권-" & strTag, "ProductType", 1, "SellDate", Now, "LimitDate", Today.AddMonths(1))
            ' ProductType 1 for the first member's pass, 0 for the second member's plain item; the
            ' register's first choice keeps to pass holders.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intLee, "ProductName", "소품-" & strTag, "ProductType", 0, "SellDate", Now, "LimitDate", Today.AddMonths(1))
            ' Another staff member's work log of last month, left out of this month's list.
            Proc("CS_BIZLOG_INSERT", "BizLogKey", 0, "LoginKey", 99, "LoginUserName", "다른직원-" & strTag, "BizLogDate", Now.AddMonths(-1), "BizLogDesc", "지난달 업무")
        End Using

        Using dialogs As New Dialogs()
            ' The register: one row a member, today's column marked, the month's total; its first
            ' choice, 회원권 회원, leaves out the member without a pass, whom 전체 회원 lists.
            Dim attend As New ucAttendList()
            Dim frm As Form = Host(attend)
            WaitFor(attend.BackgroundWorker1)
            attend.TabControl1.SelectedTab = attend.tabAttendBoard
            WaitFor(attend.BackgroundWorker1)
            Dim rows As List(Of ListViewItem) = attend.lvAttendBoard.Items.Cast(Of ListViewItem)().ToList()
            Dim kim As ListViewItem = Assert.Single(rows, Function(i) i.SubItems(1).Text = strKim)
            ' Day columns start at index 8 for the 1st, so today is Day + 7 (column 22 on the
            ' 15th) and columns 8 to 38 hold days 1 to 31; column 39 is the month's total, 1
            ' although the member checked in twice today.
            Assert.Equal("○", kim.SubItems(Today.Day + 7).Text)
            Assert.Equal("1", kim.SubItems(39).Text)
            Assert.DoesNotContain(rows, Function(i) i.SubItems(1).Text = strLee)
            Choose(attend.cboMemberStatusBoard, "전체 회원")
            ' After all members are chosen, the search button reloads the register with them.
            Dialogs.Click(attend.btnMemberSearchBoard)
            WaitFor(attend.BackgroundWorker1)
            rows = attend.lvAttendBoard.Items.Cast(Of ListViewItem)().ToList()
            Dim lee As ListViewItem = Assert.Single(rows, Function(i) i.SubItems(1).Text = strLee)
            ' The second member's only check-in is last month's, so the total is 0 and no day of
            ' this month is marked.
            Assert.Equal("0", lee.SubItems(39).Text)
            Assert.DoesNotContain(lee.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = "○")
            ' The day's list: one row a member, Kim's first check-in today on it, not last month's.
            attend.TabControl1.SelectedTab = attend.tabDailyAttend
            WaitFor(attend.BackgroundWorker1)
            Dim names As List(Of String) = attend.lvAttendDay.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text & "/" & i.SubItems(8).Text).ToList()
            ' Only one entry for the first member, at 00:00: the 00:00:01 check-in, the earlier of
            ' the two, shown to the minute.
            Assert.Equal({strKim & "/00:00"}, names.Where(Function(n) n.StartsWith(strKim)))
            frm.Dispose()

            ' A work log written here lists its writer.
            Dim bizlog As New frmBizLogAdd()
            bizlog.Show()
            Dialogs.Pump(300)
            bizlog.txtBizLogDesc.Text = "오늘 업무-" & strTag
            Dialogs.Click(bizlog.btnOk)
            Dialogs.Pump(300)
            bizlog.Dispose()
            Dim community As New ucCommunityList("")
            frm = Host(community)
            WaitFor(community.BackgroundWorker1)
            community.TabControl1.SelectedTab = community.tabBizLog
            WaitFor(community.BackgroundWorker1)
            ' Single: the log written here, not the other staff member's log of last month.
            Dim log As ListViewItem = Assert.Single(community.lvBizLog.Items.Cast(Of ListViewItem)())
            ' Its writer, in column 1, is the signed-in user's name.
            Assert.Equal({VARS.VARS_LOGIN_USER_NAME, "오늘 업무-" & strTag}, {log.SubItems(1).Text, log.SubItems(2).Text})
            frm.Dispose()

            ' Reading a staff board post counts the read in the board's list.
            Dim intCategoryKey As Integer = CInt(Proc("CS_BOARD_CATEGORY_INSERT", "CategoryKey", 0, "CategoryName", "공지-" & strTag))
            ' A post stored directly, then opened twice through its detail window.
            Dim intArticleKey As Integer = CInt(Proc("CS_BOARD_ARTICLE_INSERT", "ArticleKey", 0, "CategoryKey", intCategoryKey, "ArticleTitle", "글-" & strTag, "ArticleContents", "내용", "UserName", "김대표"))
            For intRead As Integer = 1 To 2
                Dim detail As New frmBoardArticleDetail(intCategoryKey, intArticleKey)
                detail.Show()
                Dialogs.Pump(300)
                Assert.Equal("글-" & strTag, detail.txtArticleTitle.Text)
                detail.Dispose()
            Next
            Dim dtList As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_BOARD_ARTICLE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@CategoryKey", intCategoryKey))
            ' The category's one post must report ReadCount 2, one read for each opening of its
            ' detail window.
            Assert.Equal(2, CInt(Assert.Single(dtList.Rows.Cast(Of DataRow)())("ReadCount")))
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("오류"))
        End Using
    End Sub
    ''' <summary>
    ''' Two members buy the 4,000 product; only one of them belongs to the member group chosen on
    ''' the daily tab.
    ''' </summary>
    <Fact>
    Public Sub SalesStatisticsKeepToTheMemberGroupChosen()
        Session.SignIn()
        Dim strGroup As String = "일별그룹-" & strTag
        Dim strProduct As String = "일별상품-" & strTag
        Dim intInGroup, intOther As Integer
        Using New Dialogs()
            Proc("CS_USER_GROUP_INSERT", "GroupKey", 0, "GroupName", strGroup)
            VARS_COMBO.dtMemberGroup = DBCONN.fnGetExecProcSelect(0, "CS_USER_GROUP_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            AddProduct(strProduct, 4000)
            intInGroup = AddMember("그룹안-" & strTag)
            intOther = AddMember("그룹밖-" & strTag)
            ' The group's key is taken from the first row of the refreshed cache whose name
            ' matches.
            Dim intGroupKey As Integer = CInt(VARS_COMBO.dtMemberGroup.Select("GroupName = '" & strGroup & "'")(0)("GroupKey"))
            ' Called with the in-group member's key and the group's key, so that member carries
            ' the group.
            Proc("CS_MEMBER_INSERT", "MemberKey", intInGroup, "MemberName", "그룹안-" & strTag, "MemberGroupKey", intGroupKey)
        End Using
        Sell(intInGroup, strProduct)
        Sell(intOther, strProduct)

        Dim status As New ucStatusPayment()
        Using New Dialogs()
            Dim frm As Form = Host(status)
            status.TabControl1.SelectedTab = status.tabPayDaily
            WaitFor(status.BackgroundWorker1)
            ' The member group chosen keeps the day to its member's sale (the other member's is left out).
            Choose(status.cboMemberGroupDaily, strGroup)
            ' With the group chosen, today's Series3 point counts one sale, not two.
            Assert.Equal(Today.Day - 1 & ":" & Today.Day & "일=1", Points(status, strProduct, 0)("Series3"))
            frm.Dispose()
        End Using
    End Sub

    ' 상품별 판매 under a product group lists that group's products alone.
    <Fact>
    Public Sub ProductSalesUnderAGroupListItsProductsAlone()
        Session.SignIn()
        Dim strDrink As String = "음료-" & strTag, strClass As String = "수업-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            For Each strGroup As String In {strDrink, strClass}
                Proc("CS_USER_PRODUCT_GROUP_INSERT", "GroupKey", 0, "GroupName", strGroup)
            Next
            ' The product-group cache is reloaded so the product window can offer the two new
            ' groups.
            VARS_COMBO.dtProductGroup = DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_GROUP_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            AddProduct("라떼-" & strTag, 5000, strDrink)
            AddProduct("요가-" & strTag, 30000, strClass)
            intMemberKey = AddMember("그룹판매-" & strTag)
        End Using
        ' Sold as the sale window stores a sale (its product tiles show one group at a time).
        For Each strProduct As String In {"라떼-" & strTag, "요가-" & strTag}
            Dim dtProduct As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@SearchKeyword", strProduct))
            ' One 5,000 sale of each product, stored with the product's key.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intMemberKey, "ProductKey", dtProduct.Rows(0)("ProductKey"), "PayPrice", 5000, "SellDate", Now)
        Next

        Dim status As New ucStatusPayment()
        Using New Dialogs()
            Dim frm As Form = Host(status)
            status.TabControl1.SelectedTab = status.tabPayProduct
            WaitFor(status.BackgroundWorker1)
            ' Each product group paired with the name prefix of its one product.
            For Each pick In {(strDrink, "라떼-"), (strClass, "요가-")}
                Choose(status.cboProductGroup, pick.Item1)
                WaitFor(status.BackgroundWorker1)
                ' The list must hold exactly that product and then the totals row, in that order.
                Assert.Equal({pick.Item2 & strTag, "합계"}, status.lvPayGraphProduct.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            Next
            frm.Dispose()
        End Using
    End Sub

    ' 날씨별 판매 groups the period's sales by the day's weather as the stand-in's weather
    ' table holds it (the service's feed can't be had: written into its data folder before the
    ' stand-in reads it), counting the days and averaging a day's sales; the temperatures by
    ' 5-degree bands the same way. Sales stored as the sale window stores them.
    <Fact>
    Public Sub WeatherSalesGroupTwoDaysOfOneWeather()
        Session.SignIn()
        ' Three days, three weeks back: the first two share one weather text, the third has
        ' another.
        Dim days As Date() = {Today.AddDays(-21), Today.AddDays(-20), Today.AddDays(-19)}
        Dim dtWeather As New DataTable("CALROFEN_WEATHER")
        For Each strCol As String In {"_Time", "WeatherKey", "WeatherDate", "WeatherText", "TempHigh", "TempLow"}
            dtWeather.Columns.Add(strCol)
        Next
        dtWeather.Rows.Add(Now.ToString("s"), 1, days(0).ToString("s"), "맑음", 12, 3)
        dtWeather.Rows.Add(Now.ToString("s"), 2, days(1).ToString("s"), "맑음", 14, -2)
        dtWeather.Rows.Add(Now.ToString("s"), 3, days(2).ToString("s"), "비", 8, 4)
        ' The weather rows are written as XML with their schema into the fixture's data folder
        ' before any screen loads.
        dtWeather.WriteXml(IO.Path.Combine(fixture.DataFolder, "CALROFEN_WEATHER.xml"), XmlWriteMode.WriteSchema)
        Dim intMemberKey As Integer
        Using New Dialogs()
            intMemberKey = AddMember("날씨회원-" & strTag)
        End Using
        For i As Integer = 0 To 2
            ' One sale a day at noon: 10,000, 20,000 and 7,000.
            Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intMemberKey, "ProductName", "날씨상품-" & strTag, "PayPrice", {10000, 20000, 7000}(i), "SellDate", days(i).AddHours(12))
        Next

        Dim status As New ucStatusPayment()
        Using New Dialogs()
            Dim frm As Form = Host(status)
            status.TabControl1.SelectedTab = status.tabPayWeather
            WaitFor(status.BackgroundWorker1)
            ' The weather tab's period is set to the three days, and the worker is awaited after
            ' both ends are set.
            status.dtpPayGraphWeather.fnSetStartDate = days(0)
            status.dtpPayGraphWeather.fnSetEndDate = days(2)
            WaitFor(status.BackgroundWorker1)
            Dim fnRows = Function(lv As ListView) lv.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text)))
            ' By weather: the two days of the first text sold 10,000 + 20,000 = 30,000, 15,000 a
            ' day; the third day 7,000.
            Assert.Equal({"맑음|2|30,000|15,000", "비|1|7,000|7,000"}, fnRows(status.lvPaymentWeather))
            ' By high: 12 and 14 fall in the 10 to 15 band, two days and 30,000; 8 falls in the 5
            ' to 10 band, 7,000.
            Assert.Equal({"5℃ ~ 10℃|1|7,000|7,000", "10℃ ~ 15℃|2|30,000|15,000"}, fnRows(status.lvPaymentTempHigh))
            ' By low: -2 falls in the -5 to 0 band with 20,000; 3 and 4 in the 0 to 5 band with
            ' 10,000 + 7,000 = 17,000, 8,500 a day.
            Assert.Equal({"-5℃ ~ 0℃|1|20,000|20,000", "0℃ ~ 5℃|2|17,000|8,500"}, fnRows(status.lvPaymentTempLow))
            frm.Dispose()
        End Using
    End Sub
    ' The booking statistics' daily chart has a point for every day of the month, so a
    ' booking of the 3rd and one of the 5th cancelled sit on their own days, the cancel on the 5th.
    <Fact>
    Public Sub BookingChartPutsEachPointOnItsOwnDay()
        Session.SignIn()
        Using New Dialogs()
            Dim intMemberKey As Integer = AddMember("일자예약-" & strTag)
            For Each intDay As Integer In {3, 5}
                ' Bookings on the 3rd and the 5th of this month at 10:00; the booking of the 5th
                ' is cancelled.
                Dim intKey As Integer = CInt(Proc("CS_MEMBER_RESERVE_INSERT", "ReserveKey", 0, "MemberKey", intMemberKey, "ReserveStatus", "예약중", "ReserveDate", New Date(Today.Year, Today.Month, intDay, 10, 0, 0)))
                If intDay = 5 Then Assert.True(FUNC_RESERVE.fnMemberReserveCancel(intKey, "사정-" & strTag))
            Next
        End Using
        Using New Dialogs()
            Dim reserve As New ucStatusReserve()
            Dim frm As Form = Host(reserve)
            WaitFor(reserve.BackgroundWorker1)
            reserve.chkStatusAll.Checked = True
            reserve.chkStatusD.Checked = True
            WaitFor(reserve.BackgroundWorker1)
            Dialogs.Click(reserve.btnSearchDaily)
            WaitFor(reserve.BackgroundWorker1)
            Dim fnPlaced = Function(strSeries As String) String.Join(" ", reserve.chartReserveDaily.Series(strSeries).Points.Select(Function(p As DataPoint, i As Integer) i & ":" & p.AxisLabel & "=" & p.YValues(0)).Where(Function(t) Not t.EndsWith("=0")))
            ' The points start on the 1st, so the 3rd is index 2 and the 5th index 4; Series1
            ' holds both bookings and Series3 only the cancel of the 5th.
            Assert.Equal("2:3일=1 4:5일=1", fnPlaced("Series1"))
            Assert.Equal("4:5일=1", fnPlaced("Series3"))
            frm.Dispose()
        End Using
    End Sub

    ' 만기 회원권 lists the pass that runs out this month, not its refund.
    <Fact>
    Public Sub ExpiringPassesLeaveRefundsOut()
        Session.SignIn()
        Using New Dialogs()
            Dim intKey As Integer = AddMember("환불회원-" & strTag)
            ' A pass of ProductType 2 for 100,000 that runs out today, with its key kept for the
            ' refund window.
            Dim intPass As Integer = CInt(Proc("CS_MEMBER_PAYMENT_INSERT", "PaymentKey", 0, "MemberKey", intKey, "ProductName", "10회권-" & strTag, "ProductType", 2, "PayCount", 1,
                                               "PayPrice", 100000, "PayMethod", "현금", "SellDate", Now, "PayDate", Now, "LimitDate", Today, "RemainCount", 10))
            Dim refund As New frmMemberRefundAdd(intKey, intPass)
            refund.Show()
            Dialogs.Pump(300)
            ' The refund window is accepted as it opened, with no field changed.
            Dialogs.Click(refund.btnOk)
            Dialogs.Pump(300)
            refund.Dispose()
        End Using
        Dim mem As New ucStatusMember()
        Dim frm As Form = Host(mem)
        WaitFor(mem.BackgroundWorker1)
        mem.TabControl1.SelectedTab = mem.tabPaymentSecede
        WaitFor(mem.BackgroundWorker1)
        ' Single: the pass alone is listed, at its 100,000 price, and the refund made of it is
        ' not.
        Dim pass As ListViewItem = Assert.Single(mem.lvStatusPaymentSecede.Items.Cast(Of ListViewItem)())
        Assert.Contains(pass.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = "100,000")
        frm.Dispose()
    End Sub

    ' 상품별 판매's 출력 prints the chart from its preview's print button (the first of its
    ' tool bar): the page reaches the printer, its legend naming the product sold and its axis
    ' reaching 12월 within the page.
    <Fact>
    Public Sub ProductSalesChartPrintsFromItsPreview()
        Session.SignIn()
        Dim strProduct As String = "차트상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            AddProduct(strProduct, 7000)
            intMemberKey = AddMember("차트회원-" & strTag)
        End Using
        Sell(intMemberKey, strProduct)
        Dim status As New ucStatusPayment()
        Dim frm As Form = Host(status)
        status.TabControl1.SelectedTab = status.tabPayProduct
        WaitFor(status.BackgroundWorker1)
        Dim dtmPrint As Date = Now
        ' Clicking print opens the preview modally, and the preview's own message loop keeps this
        ' timer ticking. At the first tick that finds a visible preview, the timer stops, the
        ' first tool-bar button is clicked through the tool bar's click handling, and setting
        ' DialogResult closes the preview so the print click can return.
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     Dim preview As PrintPreviewDialog = Application.OpenForms.OfType(Of PrintPreviewDialog)().FirstOrDefault(Function(f) f.Visible)
                                     If preview Is Nothing Then Exit Sub
                                     tmr.Stop()
                                     Dim bar As ToolBar = preview.Controls.OfType(Of ToolBar)().Single()
                                     GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                                     preview.DialogResult = DialogResult.Cancel
                                 End Sub
            tmr.Start()
            ' This call returns only after the timer above has closed the preview.
            Dialogs.Click(status.btnPrintPayGraphProduct)
        End Using
        Dim words As List(Of KeyValuePair(Of String, Double())) = KioskToolsTests.fnPrintedWords(dtmPrint, strProduct)
        Assert.Contains(words, Function(w) w.Key = strProduct)
        Assert.Contains(words, Function(w) w.Key = "12월")
        frm.Dispose()
    End Sub

    ' 담당자별 판매: on 담당자 a sale counts to its member's staff member, on 수납자 to who took it.
    <Fact>
    Public Sub SalesByStaffCountToTheMembersStaffMember()
        Session.SignIn()
        Dim strStaff As String = "담당-" & strTag
        Dim strProduct As String = "담당상품-" & strTag
        Dim intMemberKey As Integer
        Using New Dialogs()
            ' A new staff login is stored and the staff cache reloaded so the member window can
            ' offer it.
            DBCONN.fnGetExecProcScalar(0, "CS_LOGINUSER_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@LoginKey", 0), New SqlClient.SqlParameter("@LoginName", strStaff))
            VARS_COMBO.dtUserNameAll = DBCONN.fnGetExecProcSelect(0, "CS_USER_LOGINUSER_SELECT_COMBO", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            AddProduct(strProduct, 9000)
            Dim member As New frmMemberAddSimple(0)
            member.Show()
            Dialogs.Pump(200)
            member.txtMemberName.Text = "담당회원-" & strTag
            Choose(member.cboUserName, strStaff)
            Dialogs.Click(member.btnOk)
            Dialogs.Pump(200)
            intMemberKey = CInt(member.fnGetMemberKey())
            member.Dispose()
        End Using
        Sell(intMemberKey, strProduct)
        Dim status As New ucStatusPayment()
        Dim frm As Form = Host(status)
        status.TabControl1.SelectedTab = status.tabPayUser
        WaitFor(status.BackgroundWorker1)
        Dim row As ListViewItem = status.lvPayGraphUser.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strStaff)
        ' With the member's staff member chosen, that staff member's row holds the 9,000 sale in
        ' this month's column, shown as 9.
        Assert.Equal("9", row.SubItems(Today.Month).Text)
        status.rsPayUserTF.Checked = False
        WaitFor(status.BackgroundWorker1)
        ' With the switch off, sales count to whoever took them, here the signed-in user, so the
        ' new staff member's row is gone.
        Assert.DoesNotContain(status.lvPayGraphUser.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strStaff)
        frm.Dispose()
    End Sub

    ' 재예약율 (and 재상담율, 재구매율 the same way): the share of the period's members who booked
    ' again within it. One of two came back; the other's second booking falls after the period.
    <Fact>
    Public Sub RebookingRateCountsTheMembersWhoBookedAgainInThePeriod()
        Session.SignIn()
        ' The first of March three years back, a month of 31 days.
        Dim dteStart As New Date(Today.Year - 3, 3, 1)
        Using New Dialogs()
            Dim intBack As Integer = AddMember("재예약-" & strTag)
            Dim intOnce As Integer = AddMember("한번예약-" & strTag)
            For Each pair In {Tuple.Create(intBack, 5), Tuple.Create(intBack, 20), Tuple.Create(intOnce, 10), Tuple.Create(intOnce, 40)}
                ' Offsets from the 1st: the returning member books on days 5 and 20, both in
                ' March; the other member books on days 10 and 40, and day 40 lands in April,
                ' outside the period.
                Proc("CS_MEMBER_RESERVE_INSERT", "ReserveKey", 0, "MemberKey", pair.Item1, "ReserveStatus", "예약중", "ReserveDate", dteStart.AddDays(pair.Item2).AddHours(10))
            Next
        End Using
        Using New Dialogs()
            Dim reserve As New ucStatusReserve()
            Dim frm As Form = Host(reserve)
            WaitFor(reserve.BackgroundWorker1)
            reserve.dtpBookingDaily.fnSetStartDate = dteStart
            reserve.dtpBookingDaily.fnSetEndDate = dteStart.AddMonths(1).AddDays(-1)
            WaitFor(reserve.BackgroundWorker1)
            Dialogs.Click(reserve.btnSearchDaily)
            WaitFor(reserve.BackgroundWorker1)
            ' One of the two members booked again within March: 1 of 2 is 50%.
            Assert.Equal("50%", reserve.txtStatusDailyD.Text)
            frm.Dispose()
        End Using
    End Sub

    ' 상담 통계 with 상담 구분 and 담당자 left unchosen: their series count every counsel of the day, as
    ' 전체 does, not only those that have no division or no staff member.
    <Fact>
    Public Sub CounselStatisticsSeriesCountAllWithNothingChosen()
        Session.SignIn()
        Using New Dialogs()
            Dim intMemberKey As Integer = AddMember("통계구분-" & strTag)
            ' Two counsels of today: one with a tagged division and staff name, one with both
            ' empty.
            For Each strText As String In {"-" & strTag, ""}
                Proc("CS_MEMBER_COUNSEL_INSERT", "CounselKey", 0, "MemberKey", intMemberKey, "CounselDivName", strText, "CounselUserName", strText, "RegDate", Now)
            Next
            Dim counsel As New ucStatusCounsel()
            Dim frm As Form = Host(counsel)
            WaitFor(counsel.BackgroundWorker1)
            ' Each box starts a reload, which is awaited before the next box is ticked.
            counsel.chkDailyStatusA.Checked = True
            WaitFor(counsel.BackgroundWorker1)
            counsel.chkDailyStatusB.Checked = True
            WaitFor(counsel.BackgroundWorker1)
            Dim fnToday = Function(strSeries As String) counsel.chartReserveDaily.Series(strSeries).Points.Single(Function(p As DataPoint) p.AxisLabel = Today.Day & "일").YValues(0)
            ' Series1, Series2 and Series3 must each count both of today's counsels, 2 apiece.
            Assert.Equal({2.0, 2.0, 2.0}, {fnToday("Series1"), fnToday("Series2"), fnToday("Series3")})
            frm.Dispose()
        End Using
    End Sub
End Class
