' Caller ID and the usage plan: incoming calls raised on the KT and LG U+ device
' stand-ins show the program's caller popup (the member's, or the unknown caller's) and are
' stored in the call records; extending the usage period, changing the plan and raising the member
' limit go the paid way and end not paid (the billing stand-in answers unpaid), the plan and the
' period unchanged, and the period window refuses no period; a non-member sale from the non-member
' menu shows in the non-member sales list. The service settings' card terminal sign-up (sole
' trader and corporation), receipt paper once the terminal is reviewed, and the sender number
' papers from the message settings.
Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Puts the class in the xUnit "Program" collection, so its tests share that collection's
''' ServerFixture and don't run in parallel with other tests of the same collection. This matters
''' because these tests change shared VARS values and user settings and put them back in Finally
''' blocks.
''' </summary>
<Collection("Program")>
Public Class CallerIdPlanTests
    ''' <summary>
    ''' Handed in by xUnit through the constructor. In this class only its DataFolder is read, to
    ''' find the stored receipt-paper requests.
    ''' </summary>
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>A member added as the member forms add one (CS_MEMBER_INSERT with member key 0).</summary>
    Private Shared Function fnAddMember(strName As String, strMobile As String) As Integer
        ' Returns the insert procedure's scalar, converted to Integer, as the new member's key;
        ' MemberKey 0 asks for a new member rather than an update. Callers compare that key with
        ' the MemberKey on a stored call record, which shows the call was matched to this member
        ' by phone number.
        Return CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_INSERT",
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlParameter("@MemberKey", 0),
                        New SqlParameter("@MemberGroupKey", 0),
                        New SqlParameter("@MemberNo", ""),
                        New SqlParameter("@MemberName", strName),
                        New SqlParameter("@Gender", 1),
                        New SqlParameter("@Mobile1", strMobile),
                        New SqlParameter("@RegDate", Now),
                        New SqlParameter("@EndTF", False)))
    End Function

    ' The error reports (FUNC_COMMON.fnErrorReport) that the RiverControl stand-in logs.
    Private Shared ReadOnly strReportLog As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RiverControl", "ErrorReport.log")
    ''' <summary>
    ''' Byte length of the error report log, taken before a test acts so fnReportsSince can read
    ''' only what was appended afterwards. It is 0 when the log doesn't exist yet, so a log created
    ''' during the test is read from its start.
    ''' </summary>
    Private Shared Function fnReportLength() As Long
        Return If(File.Exists(strReportLog), New FileInfo(strReportLog).Length, 0)
    End Function
    Private Shared Function fnReportsSince(lngFrom As Long) As String
        If Not File.Exists(strReportLog) Then Return ""
        ' FileShare.ReadWrite lets this reader open the log while the logging side may still hold
        ' it open for writing. The Using block closes the stream that the reader reads from.
        Using fs As New FileStream(strReportLog, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            ' Skips what was logged before the test. For example, with 1200 bytes logged earlier,
            ' only the text from byte 1200 onward is returned.
            fs.Seek(lngFrom, SeekOrigin.Begin)
            Return New StreamReader(fs).ReadToEnd()
        End Using
    End Function

    Private Shared Function fnMobile() As String
        ' Random.Next's upper bound is exclusive, so this gives "010" plus eight digits from
        ' 10000000 to 99999998: an 11-digit number such as "01012345678". Tests take Substring(7),
        ' its last four digits ("5678"), to make names unlikely to clash between runs.
        Return "010" & (New Random()).Next(10000000, 99999999).ToString()
    End Function

    ''' <summary>The caller popups shown so far, each as its member name text, by phone number shown.</summary>
    Private Shared Function fnPopupName(strPhone As String) As String
        ' Matches on the popup's phone text with hyphens removed, since tests pass bare digits.
        ' LastOrDefault takes the newest popup for the number. Nothing comes back when no popup
        ' was shown, which makes the caller's Assert.Equal fail with the expected name in its
        ' message.
        Dim frm = Application.OpenForms.OfType(Of frmMemberAlertNew)().LastOrDefault(Function(f) f.txtPhoneNumber.Text.Replace("-", "") = strPhone)
        Return If(frm Is Nothing, Nothing, frm.txtMemberName.Text)
    End Function

    ''' <summary>The call records stored for a number (CS_MEMBER_CALL_SELECT, as the message screen's call list reads them).</summary>
    Private Shared Function fnCalls(strPhone As String) As List(Of DataRow)
        ' CallKey 0 and MemberKey 0 read the account's call records without narrowing by call or
        ' member; the number is matched in memory below. Each test draws its own random number, so
        ' callers expect one row and use Single, which throws if the call wasn't stored or was
        ' stored twice.
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_CALL_SELECT",
                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlParameter("@CallKey", 0),
                                New SqlParameter("@MemberKey", 0))
        Return dt.Rows.Cast(Of DataRow)().Where(Function(r) r("PhoneNumber").ToString() = strPhone).ToList()
    End Function

    ''' <summary>Opens the main window with caller ID set to the carrier given (A: KT, B: LG U+), as the
    ''' settings of a shop with the device leave it; the settings are put back by the caller.</summary>
    Private Shared Function fnMainWithCid(strDiv As String) As frmMainMdi5
        ' The settings are written before the main window is constructed so that its startup reads
        ' the chosen carrier and credentials. The ID differs per carrier letter, "cid-A" or
        ' "cid-B".
        Dim cfg = Global.RenriLia.My.MySettings.Default
        cfg.CONFIG_CID_USEDIV = strDiv
        cfg.CONFIG_CID_ID = "cid-" & strDiv
        cfg.CONFIG_CID_PW = "pw"
        cfg.CONFIG_CID_ALERT_TF = True
        Dim main As New frmMainMdi5()
        main.Show()
        ' Two seconds of message pumping let the main window finish loading and set up its caller
        ' ID control before the test raises events on that control.
        Dialogs.Pump(2000)
        Return main
    End Function

    ''' <summary>
    ''' Clears the carrier choice and credentials in the shared settings object, so a later test's
    ''' main window starts without caller ID. The alert flag set by fnMainWithCid is left as it is.
    ''' </summary>
    Private Shared Sub sbResetCid()
        Dim cfg = Global.RenriLia.My.MySettings.Default
        cfg.CONFIG_CID_USEDIV = ""
        cfg.CONFIG_CID_ID = ""
        cfg.CONFIG_CID_PW = ""
    End Sub

    <Fact>
    Public Sub KtIncomingCallsShowMemberAndUnknownPopupsAndAreStored()
        Session.SignIn()
        ' Two fresh numbers: one is registered as a member below and the other belongs to no
        ' member, so both popup kinds can be checked in one run.
        Dim strMember As String = fnMobile(), strUnknown As String = fnMobile()
        Dim strName As String = "발신회원" & strMember.Substring(7)
        Dim intMemberKey As Integer = fnAddMember(strName, strMember)
        ' Taken before the main window opens, so any report written while either call is handled
        ' falls after this offset.
        Dim lngReports As Long = fnReportLength()
        Using dialogs As New Dialogs()
            Dim main As frmMainMdi5 = fnMainWithCid("A")
            Try
                Dim kt = main.Controls.OfType(Of AxKTPCBizLib.AxKTPCBizX)().Single()
                ' Raises the device control's caller ID event directly. The first argument carries
                ' the caller's number, which is what the popup and the call record are looked up
                ' by.
                kt.RaiseEventCID(New AxKTPCBizLib._IKTPCBizXEvents_EventCIDEvent(strMember, "0212345678", "201", "", ""))
                ' Half a second of pumping between the calls lets the first popup open and its
                ' record be stored before the second call arrives.
                Dialogs.Pump(500)
                kt.RaiseEventCID(New AxKTPCBizLib._IKTPCBizXEvents_EventCIDEvent(strUnknown, "0212345678", "201", "", ""))
                Dialogs.Pump(500)

                Assert.Equal(strName, fnPopupName(strMember))
                ' A caller that no member holds gets a popup whose member-name box shows the
                ' unregistered-number text instead of a name.
                Assert.Equal("(미등록 번호)", fnPopupName(strUnknown))
                ' The member's record carries both the key fnAddMember returned and the member's
                ' name. The unknown caller's record has MemberKey 0 and is still marked as
                ' received.
                Assert.Equal(intMemberKey, CInt(fnCalls(strMember).Single()("MemberKey")))
                Assert.Equal(strName, fnCalls(strMember).Single()("MemberName").ToString())
                Assert.Equal(0, CInt(fnCalls(strUnknown).Single()("MemberKey")))
                Assert.True(CBool(fnCalls(strUnknown).Single()("ReceiveTF")))
                ' Only the part of the report log written during this test is searched. An error
                ' raised inside the caller ID handling would be reported there rather than failing
                ' the test on its own.
                Assert.DoesNotContain("FUNC_CID", fnReportsSince(lngReports))
            Finally
                ' Runs even when an assert fails. The settings go back, and each caller popup is
                ' closed because the popups aren't modal and would otherwise stay in
                ' Application.OpenForms for later lookups. ToList copies the list first, since
                ' closing a form removes it from OpenForms while the list is being walked.
                sbResetCid()
                For Each frm In Application.OpenForms.OfType(Of frmMemberAlertNew)().ToList()
                    frm.Close()
                Next
                main.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LgRingEventShowsMemberPopupAndIsStored()
        Session.SignIn()
        Dim strMember As String = fnMobile()
        Dim strName As String = "엘지회원" & strMember.Substring(7)
        fnAddMember(strName, strMember)
        Using dialogs As New Dialogs()
            Dim main As frmMainMdi5 = fnMainWithCid("B")
            Try
                Dim lg = main.Controls.OfType(Of AxLGUBASEOPENAPILib.AxLGUBaseOpenApi)().Single()
                ' The event text is a pipe-separated list of KEY:value fields. The CALLERID value
                ' is the caller's number, and the INEXTEN value is what the record stores as
                ' RcvTelNumber, as the assert below shows.
                lg.RaiseSendRingEvent(New AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendRingEventEvent("RINGEVENT|ISDIAL:0|INEXTEN:07012345678|CALLERID:" & strMember))
                Dialogs.Pump(500)

                Assert.Equal(strName, fnPopupName(strMember))
                ' Checks that the receiving line's number from the ring event reaches the stored
                ' record, not only the caller's number.
                Assert.Equal("07012345678", fnCalls(strMember).Single()("RcvTelNumber").ToString())
            Finally
                sbResetCid()
                For Each frm In Application.OpenForms.OfType(Of frmMemberAlertNew)().ToList()
                    frm.Close()
                Next
                main.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>Answers the program's modal windows as a user fills them: each window of a type in
    ''' fills is filled (once) by its action, every other is noted in seen and closed with OK.</summary>
    Private Shared Function fnDriver(seen As List(Of String), fills As Dictionary(Of Type, Action(Of Form))) As Timer
        ' Holds the forms already answered. A form stays in this set only while it remains
        ' visible, so each showing is answered once rather than on every tick.
        Dim done As New HashSet(Of Form)
        ' A Windows Forms timer ticks on the UI thread, and its ticks keep arriving while a modal
        ' window runs its own message loop. That is how this driver answers windows opened by a
        ' PerformClick or Click that blocks until they close. A 50 ms interval keeps each answer
        ' prompt.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' The program's message box is one form shown again for each message.
                                   done.RemoveWhere(Function(f) Not f.Visible)
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Only visible modal windows are answered; non-modal forms
                                       ' such as the main window or caller popups are skipped.
                                       If Not (f.Modal AndAlso f.Visible) OrElse done.Contains(f) Then Continue For
                                       done.Add(f)
                                       ' Records the window's type name and the text of its direct
                                       ' Label controls. Tests then check either the type name
                                       ' with StartsWith or a message's text with Contains.
                                       seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                       If fills.ContainsKey(f.GetType()) Then
                                           Dim dlg As Form = f
                                           ' The fill is posted with BeginInvoke so it runs after
                                           ' this tick has finished walking the open forms. A fill
                                           ' clicks buttons that may open further modal windows,
                                           ' and later ticks answer those. The local dlg gives the
                                           ' posted lambda its own reference to the loop's current
                                           ' form.
                                           dlg.BeginInvoke(Sub() fills(dlg.GetType())(dlg))
                                       Else
                                           ' Setting DialogResult on a modal window closes it with
                                           ' that result, so each window the test doesn't fill is
                                           ' accepted with OK. A question whose going-ahead answer
                                           ' is Yes is therefore declined unless a fill says
                                           ' otherwise.
                                           f.DialogResult = DialogResult.OK
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' The caller owns the timer, and disposing it stops the ticks; tests use Using blocks. A
        ' driver left running would go on answering windows in later tests.
        Return timer
    End Function

    ''' <summary>The account's usage period and plan as the program reads them.</summary>
    Private Shared Function fnUseInfo() As String
        ' Rows(0) throws if the procedure returns no row for the account.
        Dim r As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)).Rows(0)
        ' Joins the limit date in sortable "s" form with the price key. One string comparison then
        ' checks both the period and the plan before and after a payment attempt.
        Return CDate(r("LimitDate")).ToString("s") & "|" & r("PriceKey").ToString()
    End Function

    ''' <summary>The payer's details as given with a mobile number, then by card.</summary>
    Private Shared Sub sbPayerByCard(fills As Dictionary(Of Type, Action(Of Form)))
        ' Adds entries to the caller's dictionary rather than replacing it, so the test's own
        ' windows and these shared payer steps are answered by one driver. Step 2 gets the payer's
        ' mobile number before OK.
        fills(GetType(frmSmsPayStep2)) = Sub(f)
                                             DirectCast(f, frmSmsPayStep2).txtUserMobile.Text = "01012340000"
                                             Dialogs.Click(DirectCast(f, frmSmsPayStep2).btnOk)
                                         End Sub
        fills(GetType(frmSmsPayStep3)) = Sub(f)
                                             ' btnPayMethod1 is clicked before OK, so the request
                                             ' goes by the method that button selects rather than
                                             ' the window's default.
                                             Dialogs.Click(DirectCast(f, frmSmsPayStep3).btnPayMethod1)
                                             Dialogs.Click(DirectCast(f, frmSmsPayStep3).btnOk)
                                         End Sub
    End Sub

    ' The window shows the account's plan and its fee (the service's plan list), so a
    ' month's extension goes the paid way; it ends unpaid and the period stays as it was.
    <Fact>
    Public Sub UsagePeriodExtensionEndsNotPaid()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim shown As New List(Of String)
        ' The main window is shown inside a Dialogs scope, so anything it raises while starting is
        ' handled there. The scope ends before this test's driver takes over.
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        ' Taken before the payment flow, so the end of the test can show that the unpaid request
        ' changed neither the period nor the plan.
        Dim strBefore As String = fnUseInfo()
        Try
            ' One month, the payer's details as given with a mobile number, by card.
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmUserUsePlanPay), Sub(f)
                                                  Dim ext = DirectCast(f, frmUserUsePlanPay)
                                                  ' Index 1 is the one-month choice, as the "1개월" in
                                                  ' the assert shows. The plan name, monthly price,
                                                  ' months and amount to pay are read after the
                                                  ' choice, so the amount reflects it.
                                                  ext.cboPayMonth.SelectedIndex = 1
                                                  shown.Add(String.Join("|", ext.txtPriceName.Text, ext.txtMonthPrice.Text, ext.cboPayMonth.Text, ext.txtPaymentMoney.Text))
                                                  Dialogs.Click(ext.btnOk)
                                              End Sub}}
            sbPayerByCard(fills)
            Using driver As Timer = fnDriver(seen, fills)
                ' PerformClick blocks while the payment windows are shown modally, and the
                ' driver's ticks answer each one. The Using block disposes the driver only after
                ' the whole flow has returned.
                main.mnuUsePlanPay.PerformClick()
            End Using
            ' Single fails if the extension window was shown more than once or not at all.
            ' Expected: plan 1 at 11,000 won a month, for one month, 11,000 to pay.
            Assert.Equal("플랜 1|11,000원|1개월|11,000", shown.Single())
            ' The request is recorded on the server: a month's extension by card, not paid.
            Dim pay As DataRow = fnPays().Last()
            ' Takes the last row of the billing list as the request just made. It must be an
            ' extension of 11,000 with PayTF false.
            Assert.Equal("limitdate", pay("PayDiv").ToString())
            Assert.Equal(11000, CInt(pay("ReqPrice")))
            Assert.False(CBool(pay("PayTF")))
            ' The result window appeared and the driver closed it with OK. The not-processed
            ' message was shown, and no free-payment message appeared, since this plan has a fee.
            Assert.Contains(seen, Function(s) s.StartsWith("frmSmsPayResult"))
            Assert.Contains(seen, Function(s) s.Contains("결제 처리가 되지 않았습니다."))
            Assert.DoesNotContain(seen, Function(s) s.Contains("무료 결제"))
            Assert.Equal(strBefore, fnUseInfo())
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NonMemberSaleFromTheNonMemberMenu()
        Session.SignIn()
        ' A product name unique to this run, so the sale window's search and the non-member list
        ' match this product alone.
        Dim strProduct As String = "비회원상품-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            ' frmProductAdd(0) adds a new product. Show plus Pump lets the window load before its
            ' fields are set.
            Dim frm As New frmProductAdd(0)
            frm.Show()
            Dialogs.Pump(200)
            frm.txtProductName.Text = strProduct
            ' Sets the price through the money box's SetMoneyValue; the sale window and the list
            ' later show it as "7,000".
            frm.txtProductPrice.SetMoneyValue = 7000
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            frm.Dispose()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        Dim seen As New List(Of String)
        ' The account's choice of sale window (set at sign-in): the newer one.
        Dim intPayUi As Integer = VARS.VARS_PAY_UI_TYPE
        ' This global chooses which sale window the menu opens. It is saved first and restored in
        ' Finally because other tests read it after sign-in.
        VARS.VARS_PAY_UI_TYPE = 1
        Try
            ' The sale window: this test's product searched for in all groups, put in the cart and
            ' paid in cash (the method window's default).
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmMemberPaymentAddNew), Sub(f)
                                                      Dim sale = DirectCast(f, frmMemberPaymentAddNew)
                                                      sale.txtSearchKeyword.Text = strProduct
                                                      ' The category button tagged -1 searches across all
                                                      ' groups. The pause lets the product list refill
                                                      ' before the item is looked up with Single, which
                                                      ' fails if the search found none or more than one.
                                                      Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverControl.RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
                                                      Dialogs.Pump(300)
                                                      ' Clicking the product's title puts it in the cart.
                                                      ' The price box then reads "7,000", which is
                                                      ' recorded before OK completes the sale.
                                                      Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strProduct).txtProductTitle)
                                                      Dialogs.Pump(200)
                                                      seen.Add("price " & sale.txtPayPrice.Text)
                                                      Dialogs.Click(sale.btnOk)
                                                  End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuNonPaymentAdd.PerformClick()
            End Using
            Assert.Contains("price 7,000", seen)
            ' The sale-completed message came from the program's message box, which the driver
            ' closed with OK.
            Assert.Contains(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))

            ' The non-member sales list (its menu) holds the sale.
            Dim rows As New List(Of String)
            ' A new dictionary, so only the list window is filled in this second round and other
            ' modal windows are accepted with OK.
            fills = New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmNonMemberPaymentList), Sub(f)
                                                       ' The pause lets the list load before its rows are
                                                       ' read. Each row becomes its cells' text joined with
                                                       ' "|", and closing the window lets the blocking menu
                                                       ' click return.
                                                       Dialogs.Pump(500)
                                                       rows.AddRange(DirectCast(f, frmNonMemberPaymentList).lvNonMemberPaymentList.Items.Cast(Of ListViewItem)().Select(Function(li) String.Join("|", li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) c.Text))))
                                                       f.Close()
                                                   End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuNonMemberPayment.PerformClick()
            End Using
            ' Some row must hold both the product name and the 7,000 price.
            Assert.Contains(rows, Function(r) r.Contains(strProduct) AndAlso r.Contains("7,000"))
        Finally
            VARS.VARS_PAY_UI_TYPE = intPayUi
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub UsagePeriodWindowRefusesNoPeriod()
        Session.SignIn()
        ' The window is shown non-modally here, so no driver is needed. The Dialogs helper records
        ' the message that OK raises.
        Dim frm As New frmUserUsePlanPay()
        Using dialogs As New Dialogs()
            frm.Show()
            Dialogs.Pump(200)
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(200)
            ' With no period chosen, OK shows the choose-a-period message. The window's
            ' DialogResult isn't set to OK, so it doesn't close as accepted.
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이용 기간을 선택해 주세요."))
            Assert.NotEqual(DialogResult.OK, frm.DialogResult)
        End Using
        frm.Dispose()
    End Sub

    ''' <summary>The pay requests stored for the account (the billing stand-in's list, as My Page reads it).</summary>
    Private Shared Function fnPays() As List(Of DataRow)
        ' Reads through connection 1 with a database-qualified procedure name, a fixed project key
        ' and the account's key. Callers take the last row as the request just made.
        Return DBCONN.fnGetExecProcSelect(1, "CO_CALROFEN..CS_PAY_SELECT",
                        New SqlParameter("@ProjectKey", 15),
                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)).Rows.Cast(Of DataRow)().ToList()
    End Function

    ''' <summary>The service settings shown on a page, once loaded.</summary>
    Private Shared Function fnServiceSettings(strPage As String) As frmConfigService
        ' The page string chooses which settings page opens. Pump lets the page load before the
        ' caller reads or clicks it, and the caller disposes the returned window.
        Dim frm As New frmConfigService(strPage)
        Using New Dialogs()
            frm.Show()
            Dialogs.Pump(500)
        End Using
        Return frm
    End Function

    <Fact>
    Public Sub SmsRechargeEndsNotPaidAndIsPaidAgainFromMyPage()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        ' A payer name unique to this run, used to find its request in the billing list and in My
        ' Page's payment list.
        Dim strPayer As String = "충전자" & Guid.NewGuid().ToString("N").Substring(0, 4)
        Dim shown As New List(Of String)
        Try
            ' 30,000 won, the payer's name given, by card (the method window's default).
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmSmsPayStep1), Sub(f)
                                              ' Index 2 of the amount list is the 30,000 choice,
                                              ' as the ReqPrice assert below confirms.
                                              DirectCast(f, frmSmsPayStep1).cboPayPrice.SelectedIndex = 2
                                              Dialogs.Click(DirectCast(f, frmSmsPayStep1).btnOk)
                                          End Sub},
                {GetType(frmSmsPayStep2), Sub(f)
                                              DirectCast(f, frmSmsPayStep2).txtUserName.Text = strPayer
                                              Dialogs.Click(DirectCast(f, frmSmsPayStep2).btnOk)
                                          End Sub},
                {GetType(frmSmsPayStep3), Sub(f) Dialogs.Click(DirectCast(f, frmSmsPayStep3).btnOk)},
                {GetType(frmSmsPayResult), Sub(f)
                                               Dim res = DirectCast(f, frmSmsPayResult)
                                               ' btnPayCheck asks again for the payment state
                                               ' before the name, price and status are read. The
                                               ' status then says payment is waiting and
                                               ' unconfirmed.
                                               Dialogs.Click(res.btnPayCheck)
                                               shown.Add(String.Join("|", res.txtUserName.Text, res.txtPayPrice.Text, res.txtPayStatus.Text))
                                               Dialogs.Click(res.btnOk)
                                           End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuMoneyRecharge.PerformClick()
            End Using
            Dim pay As DataRow = fnPays().Last()
            ' The request was stored as an sms recharge of 30,000 under the payer name typed on
            ' step 2, and left unpaid.
            Assert.Equal("sms", pay("PayDiv").ToString())
            Assert.Equal(30000, CInt(pay("ReqPrice")))
            Assert.Equal(strPayer, pay("UserName").ToString())
            Assert.False(CBool(pay("PayTF")))
            ' The result window showed the payer, the price with VAT included, and the waiting
            ' status.
            Assert.Equal(strPayer & "|30,000원 (VAT포함)|결제 대기 (결제가 확인되지 않았습니다)", shown.Single())
            Assert.Contains(seen, Function(s) s.Contains("결제 처리가 되지 않았습니다."))

            ' My Page's payment list offers the open request again: the result window gets its
            ' payer and price, and the program still finds it unpaid. The list names each kind
            ' and leaves out a request the service cancelled (its own call here).
            DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_INSERT",
                                       New SqlParameter("@ProjectKey", 15),
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@PayDiv", "sms"),
                                       New SqlParameter("@ReqPrice", 10000),
                                       New SqlParameter("@UserName", strPayer & "취소"),
                                       New SqlParameter("@CancelTF", True))
            ' Collects My Page's payment rows. seen and shown are cleared next so this round's
            ' asserts see only what My Page brings up.
            Dim listed As New List(Of String)
            seen.Clear()
            shown.Clear()
            fills = New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmSmsPayResult), Sub(f)
                                               Dim res = DirectCast(f, frmSmsPayResult)
                                               shown.Add(String.Join("|", res.txtPayKey.Text, res.txtUserName.Text, res.txtPayPrice.Text))
                                               Dialogs.Click(res.btnOk)
                                           End Sub},
                {GetType(frmConfigMyPage), Sub(f)
                                               Dim page = DirectCast(f, frmConfigMyPage)
                                               ' Selecting the settings item tagged "C" brings up
                                               ' the payment list read next. The pause lets that
                                               ' list fill.
                                               page.lvConfig.Items.Cast(Of ListViewItem)().Single(Function(i) CStr(i.Tag) = "C").Selected = True
                                               Dialogs.Pump(300)
                                               ' Each payment row contributes its second and fourth
                                               ' cells, the kind name and the payer, joined with
                                               ' "|".
                                               listed.AddRange(page.lvPayment.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text & "|" & i.SubItems(3).Text))
                                               ' The row is found by the PayKey in its tag's code,
                                               ' matching the request made above. btnPay then opens
                                               ' the result window for it, which the other entry
                                               ' fills.
                                               page.lvPayment.Items.Cast(Of ListViewItem)().Single(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCode("PayKey").ToString() = pay("PayKey").ToString()).Selected = True
                                               Dialogs.Click(page.btnPay)
                                               ' Setting DialogResult to Cancel closes My Page, so
                                               ' the blocking click on the top bar's label returns.
                                               page.DialogResult = DialogResult.Cancel
                                           End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(main.UcMainTopNew1.lblMyPage)
            End Using
            ' The recharge is listed under its kind name and payer. The cancelled request's payer
            ' name appears nowhere in the joined list.
            Assert.Contains("잔액 충전|" & strPayer, listed)
            Assert.DoesNotContain(strPayer & "취소", String.Join(",", listed))
            ' The result window reopened from My Page got the same pay key, payer and price as the
            ' first request.
            Assert.Equal(pay("PayKey").ToString() & "|" & strPayer & "|30,000원 (VAT포함)", shown.Single())
            Assert.Contains(seen, Function(s) s.Contains("결제 처리가 되지 않았습니다."))
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CardTerminalSignUpAndPurchaseFromServiceSettings()
        Session.SignIn()
        Dim seen As New List(Of String)
        ' A unique VAT e-mail lets the stored sign-up be recognised when the settings window reads
        ' it back.
        Dim strEmail As String = "vat" & Guid.NewGuid().ToString("N").Substring(0, 6) & "@shop.test"
        Dim frm As frmConfigService = fnServiceSettings("P")
        Try
            ' The steps: no terminal yet, sole trader, the trader's details; then the offer to buy
            ' a terminal at once is taken (self-install, paid by card).
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmKsNetVanCheck), Sub(f)
                                                DirectCast(f, frmKsNetVanCheck).rdoVanDiv0.Checked = True
                                                Dialogs.Click(DirectCast(f, frmKsNetVanCheck).btnOk)
                                            End Sub},
                {GetType(frmKsNetRegister), Sub(f)
                                                DirectCast(f, frmKsNetRegister).rdoComDiv0.Checked = True
                                                Dialogs.Click(DirectCast(f, frmKsNetRegister).btnOk)
                                            End Sub},
                {GetType(frmKsNetRegComDiv1), Sub(f)
                                                  Dim reg = DirectCast(f, frmKsNetRegComDiv1)
                                                  reg.txtCompanyTitle.Text = "테스트 공방"
                                                  reg.txtOwnerName.Text = "김대표"
                                                  reg.txtBusinessNum1.Text = "123"
                                                  reg.txtBusinessNum2.Text = "45"
                                                  reg.txtBusinessNum3.Text = "67890"
                                                  reg.txtCompanyAddress.Text = "서울시 중구 1"
                                                  reg.txtBusinessType.Text = "서비스"
                                                  reg.txtBusinessItem.Text = "공방"
                                                  reg.cboBankName.SelectedIndex = 1
                                                  reg.txtBankAccount.Text = "123-456-7890"
                                                  reg.txtBankOwner.Text = "김대표"
                                                  reg.txtKsVatEmail.Text = strEmail
                                                  Dialogs.Click(reg.btnOk)
                                              End Sub},
                {GetType(frmKsNetPrinterBuy), Sub(f)
                                                  DirectCast(f, frmKsNetPrinterBuy).cboOptionDiv.SelectedIndex = 1
                                                  Dialogs.Click(DirectCast(f, frmKsNetPrinterBuy).btnOk)
                                              End Sub},
                {GetType(frmSmsPayStep3), Sub(f) Dialogs.Click(DirectCast(f, frmSmsPayStep3).btnOk)},
                {GetType(RiverControl.frmMessageBox), Sub(f) f.DialogResult = If(f.Controls.OfType(Of Label)().Any(Function(l) l.Text.Contains("단말기 구매를 진행")), DialogResult.Yes, DialogResult.OK)}}
            ' A shop already on the same card network is stopped before the details.
            Dim fillVan As Action(Of Form) = fills(GetType(frmKsNetVanCheck))
            ' The sole-trader answer is kept aside and replaced for the first run. With rdoVanDiv2
            ' chosen, the program stops the sign-up with its message before any details window
            ' opens.
            fills(GetType(frmKsNetVanCheck)) = Sub(f)
                                                   DirectCast(f, frmKsNetVanCheck).rdoVanDiv2.Checked = True
                                                   Dialogs.Click(DirectCast(f, frmKsNetVanCheck).btnOk)
                                               End Sub
            ' The sign-up button's click blocks until the whole chain of windows has closed. In
            ' the fills, the program's message box answers Yes only to the purchase question and
            ' OK to anything else.
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(frm.btnKsNetReg)
            End Using
            Assert.Contains(seen, Function(s) s.Contains("기존 KSNET 가맹점은"))
            ' Stopped before frmKsNetRegister was ever shown.
            Assert.DoesNotContain(seen, Function(s) s.StartsWith("frmKsNetRegister"))

            seen.Clear()
            ' The kept answer is put back for the full sign-up run.
            fills(GetType(frmKsNetVanCheck)) = fillVan
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(frm.btnKsNetReg)
            End Using
            ' The preview and finish windows, which have no fill, were shown and accepted with OK.
            Assert.Contains(seen, Function(s) s.StartsWith("frmKsNetPreview"))
            Assert.Contains(seen, Function(s) s.StartsWith("frmKsNetFinish"))
            Assert.Contains(seen, Function(s) s.Contains("지금 단말기 구매를 진행하시겠습니까?"))
            ' The request is stored and read back by the settings window (its VAT e-mail).
            Assert.Equal(strEmail, frm.txtKsVatEmail.Text)
            Assert.True(frm.txtKsVatEmail.Enabled)
            ' The terminal bought: recorded unpaid, and the program says so.
            Dim pay As DataRow = fnPays().Last()
            Assert.Equal("ksnet", pay("PayDiv").ToString())
            ' The terminal purchase was stored as a request of 220,000, unpaid, and its result
            ' window and not-processed message were shown.
            Assert.Equal(220000, CInt(pay("ReqPrice")))
            Assert.False(CBool(pay("PayTF")))
            Assert.Contains(seen, Function(s) s.StartsWith("frmSmsPayResult"))
            Assert.Contains(seen, Function(s) s.Contains("결제 처리가 되지 않았습니다."))

            ' The request awaits the service's review: the settings say so and offer no second sign-up.
            Assert.Equal("심사 중", frm.txtKsCatStatus.Text)
            Assert.False(frm.btnKsNetReg.Enabled)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CorporationCardTerminalSignUpFromServiceSettings()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim strEmail As String = "corp" & Guid.NewGuid().ToString("N").Substring(0, 6) & "@shop.test"
        Dim frm As frmConfigService = fnServiceSettings("P")
        Try
            ' On another card network, a corporation; its details with a short corporate number
            ' first (refused), then the whole number. The offer to buy a terminal is declined.
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmKsNetVanCheck), Sub(f)
                                                DirectCast(f, frmKsNetVanCheck).rdoVanDiv1.Checked = True
                                                Dialogs.Click(DirectCast(f, frmKsNetVanCheck).btnOk)
                                            End Sub},
                {GetType(frmKsNetRegister), Sub(f)
                                                DirectCast(f, frmKsNetRegister).rdoComDiv1.Checked = True
                                                Dialogs.Click(DirectCast(f, frmKsNetRegister).btnOk)
                                            End Sub},
                {GetType(frmKsNetRegComDiv2), Sub(f)
                                                  Dim reg = DirectCast(f, frmKsNetRegComDiv2)
                                                  ' The owner's mobile box comes prefilled. It is
                                                  ' recorded here and compared with the signed-in
                                                  ' account's mobile below.
                                                  seen.Add("mobile " & reg.txtOwnerMobile.Text)
                                                  reg.txtCompanyTitle.Text = "(주)테스트 공방"
                                                  reg.txtOwnerName.Text = "김대표"
                                                  reg.txtBusinessNum1.Text = "123"
                                                  reg.txtBusinessNum2.Text = "81"
                                                  reg.txtBusinessNum3.Text = "67890"
                                                  ' The first part of the corporate number is given
                                                  ' with five digits, so the first OK is refused.
                                                  reg.txtCorpNum1.Text = "11011"
                                                  reg.txtCorpNum2.Text = "1234567"
                                                  reg.txtCompanyAddress.Text = "서울시 중구 2"
                                                  reg.txtBusinessType.Text = "서비스"
                                                  reg.txtBusinessItem.Text = "공방"
                                                  reg.cboBankName.SelectedIndex = 2
                                                  reg.txtBankAccount.Text = "222-333-4444"
                                                  reg.txtBankOwner.Text = "(주)테스트 공방"
                                                  reg.txtKsVatEmail.Text = strEmail
                                                  Dialogs.Click(reg.btnOk)
                                                  ' The refusal's message box is modal and answered by
                                                  ' the driver, so Click returns. The pause lets it
                                                  ' close before the part is given six digits and OK
                                                  ' is tried again.
                                                  Dialogs.Pump(200)
                                                  reg.txtCorpNum1.Text = "110111"
                                                  Dialogs.Click(reg.btnOk)
                                              End Sub}}
            ' Here the program's message box has no fill, so any question gets the default OK
            ' rather than Yes. The asserts below show no purchase window followed.
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(frm.btnKsNetReg)
            End Using
            ' The prefilled mobile was the signed-in account's.
            Assert.Contains("mobile " & VARS.VARS_LOGIN_USER_MOBILE, seen)
            Assert.Contains(seen, Function(s) s.Contains("법인등록번호를 정확히 입력하여 주세요."))
            Assert.Contains(seen, Function(s) s.StartsWith("frmKsNetFinish"))
            ' Neither the sole-trader details window nor the purchase window appeared.
            Assert.DoesNotContain(seen, Function(s) s.StartsWith("frmKsNetRegComDiv1") OrElse s.StartsWith("frmKsNetPrinterBuy"))
            ' Stored once, as a corporation on the other network, and read back by the settings
            ' window (its VAT e-mail).
            Dim rows = DBCONN.fnGetExecProcSelect(0, "CS_USER_KSCAT_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)).Rows.Cast(Of DataRow)().Where(Function(r) r("KsVatEmail").ToString() = strEmail).ToList()
            ' Only one sign-up carries this run's e-mail, so the refused first try stored nothing.
            Assert.Single(rows)
            ' ComDiv and VanDiv are both "1". The corporate number is stored as its two boxes
            ' joined by a hyphen, "110111-1234567", and the business number as its three boxes,
            ' "123-81-67890".
            Assert.Equal({"1", "1", "110111-1234567", "123-81-67890", "(주)테스트 공방"}, {"ComDiv", "VanDiv", "CorpNum", "BusinessNum", "CompanyTitle"}.Select(Function(c) rows(0)(c).ToString()))
            Assert.Equal(strEmail, frm.txtKsVatEmail.Text)
            Assert.True(frm.txtKsVatEmail.Enabled)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ReceiptPaperRequestOnceTheTerminalIsReviewed()
        Session.SignIn()
        Dim strAddress As String = "서울시 중구 용지로 " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A terminal sign-up on record (as the sign-up windows store it): the test's own call.
        DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_INSERT",
                                   New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@VanDiv", 0),
                                   New SqlParameter("@ComDiv", 0),
                                   New SqlParameter("@CompanyTitle", "테스트 공방"),
                                   New SqlParameter("@KsVatEmail", "paper@shop.test"))
        ' frm starts as Nothing so the Finally block can tell whether a window was opened.
        Dim seen As New List(Of String)
        Dim frm As frmConfigService = Nothing
        Try
            ' Not yet reviewed: the settings window offers no paper.
            frm = fnServiceSettings("P")
            ' Before review, the settings window leaves the paper request disabled.
            Assert.False(frm.btnPrintPaperReq.Enabled)
            ' Disposed so the next opening reads the updated state anew.
            frm.Dispose()

            ' The card company's review passed (a service that can't be had): the test's own call.
            DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_UPDATE",
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@KsCatStatus", "K"),
                                       New SqlParameter("@KsCatStatusText", "가맹 완료"))
            ' Reopened after the status change, it shows the stored status text, enables the paper
            ' request and keeps the sign-up button disabled.
            frm = fnServiceSettings("P")
            Assert.Equal("가맹 완료", frm.txtKsCatStatus.Text)
            Assert.True(frm.btnPrintPaperReq.Enabled)
            Assert.False(frm.btnKsNetReg.Enabled)

            ' The request: refused with no count chosen, then two boxes to the address given.
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmKsNetPrintPaperReq), Sub(f)
                                                     Dim req = DirectCast(f, frmKsNetPrintPaperReq)
                                                     ' The receiver's name and mobile come prefilled from
                                                     ' the signed-in account.
                                                     seen.Add("to " & req.txtRecvName.Text & " " & req.txtRecvMobile.Text)
                                                     req.txtRecvAddress.Text = strAddress
                                                     ' The first OK, with the address typed but no count
                                                     ' chosen, is refused. Index 2 then gives a count
                                                     ' stored as "2".
                                                     Dialogs.Click(req.btnOk)
                                                     Dialogs.Pump(200)
                                                     req.cboPaperCount.SelectedIndex = 2
                                                     Dialogs.Click(req.btnOk)
                                                 End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(frm.btnPrintPaperReq)
            End Using
            Assert.Contains("to " & VARS.VARS_LOGIN_USER_NAME & " " & VARS.VARS_LOGIN_USER_MOBILE, seen)
            Assert.Contains(seen, Function(s) s.Contains("신청 수량을 선택하여 주세요."))
            Assert.Contains(seen, Function(s) s.Contains("영수증 용지 신청이 접수되었습니다."))
            ' The stand-in holds the request once (no window of the program lists them).
            Dim dtPaper As New DataTable()
            ' Reads the stored requests from their XML table in the fixture's data folder. Single,
            ' on this run's unique address, fails if the request was stored twice or not at all.
            dtPaper.ReadXml(Path.Combine(fixture.DataFolder, "USER_KSCAT_PAPER.xml"))
            Dim paper As DataRow = dtPaper.Rows.Cast(Of DataRow)().Single(Function(r) r("RecvAddress").ToString() = strAddress)
            ' The stored user key, box count "2" and receiver mobile.
            Assert.Equal({VARS.VARS_LOGIN_USER_KEY.ToString(), "2", VARS.VARS_LOGIN_USER_MOBILE}, {paper("UserKey").ToString(), paper("PaperCount").ToString(), paper("RecvMobile").ToString()})
        Finally
            ' The review state put back, so the sign-up stays open to the other tests.
            DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_UPDATE",
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@KsCatStatus", ""),
                                       New SqlParameter("@KsCatStatusText", ""))
            ' The status reset runs first. The window is disposed only if one was opened, since
            ' fnServiceSettings may have thrown before frm was set.
            If frm IsNot Nothing Then frm.Dispose()
        End Try
    End Sub

    ' The service settings saved with the reviewed terminal's port left empty (the terminal not
    ' in use) are stored: the call alert changed is read back from the saved settings.
    <Fact>
    Public Sub ServiceSettingsWithAnEmptyTerminalPortAreSaved()
        Session.SignIn()
        ' A sign-up with only the account's key, then marked "K", so the settings page opens on a
        ' reviewed terminal and shows its port box.
        DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_UPDATE", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@KsCatStatus", "K"))
        Dim frm As frmConfigService = fnServiceSettings("P")
        Try
            ' Flipped from its current value, so the value read after Reload can only match if
            ' saving wrote it.
            Dim blnAlert As Boolean = Not frm.chkCallAlertTF.Checked
            frm.chkCallAlertTF.Checked = blnAlert
            ' The port box is left empty, as for a terminal not in use.
            frm.txtKsCatPort.Text = ""
            Using New Dialogs()
                Dialogs.Click(frm.btnOk)
                Dialogs.Pump(300)
            End Using
            ' Reload drops the in-memory settings and reads the saved ones, so the assert checks
            ' what was stored rather than what the window set in memory.
            Global.RenriLia.My.MySettings.Default.Reload()
            Assert.Equal(blnAlert, Global.RenriLia.My.MySettings.Default.CONFIG_CALL_ALERT_TF)
        Finally
            ' Clears the status so later tests start with no reviewed terminal.
            DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_UPDATE", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@KsCatStatus", ""))
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SenderNumberDocumentsFromMessageSettings()
        Session.SignIn()
        Dim strTag As String = "서류" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A landline-style number: "02" plus eight random digits.
        Dim strNumber As String = "02" & (New Random()).Next(10000000, 99999999).ToString()
        ' A folder unique to this run, deleted with its contents in Finally.
        Dim strFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "renrilia-doc-" & Guid.NewGuid().ToString("N"))).FullName
        ' A photo too small to read (under 50 KB) and a PDF scan of the papers.
        Dim strSmall As String = Path.Combine(strFolder, "사업자등록증.jpg")
        ' Twenty KB of zero bytes under a .jpg name, smaller than the 50 KB the program asks for.
        File.WriteAllBytes(strSmall, New Byte(20 * 1024 - 1) {})
        Dim strPdf As String = Path.Combine(strFolder, "서류.pdf")
        ' A small text file that starts with the PDF header and carries this run's tag. Uploaded
        ' copies are compared with it below.
        File.WriteAllText(strPdf, "%PDF-1.4" & vbLf & "% " & strTag & vbLf & "%%EOF" & vbLf)
        ' The local FTP server; its Root is searched for uploads, and it is disposed in Finally.
        Dim ftp As New OnlineCommunityTests.LocalFtp()
        Dim seen As New List(Of String)
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        Try
            ' A landline sender number, added by its window as the settings add it.
            Using New Dialogs()
                ' The window is created with "ARS" as given and adds a sender number the way the
                ' settings do.
                Dim frmSender As New frmConfigSenderNumAdd("ARS")
                frmSender.Show()
                Dialogs.Pump(200)
                frmSender.txtSenderName.Text = strTag
                frmSender.txtSenderNumber.Text = strNumber
                Dialogs.Click(frmSender.btnOk)
                Dialogs.Pump(200)
                frmSender.Dispose()
                ' The message control is created and shown after the sender number is stored, and
                ' its sender button starts the flow below.
                host.Controls.Add(sms)
                host.Show()
                Dialogs.Pump(500)
            End Using

            ' The message screen's sender button opens the settings; the number is picked and its
            ' papers are attached: the notice, a small photo refused, the PDF taken for the
            ' registration and (after its question) for the service certificate; then sent.
            Dim files As New Queue(Of String)({strSmall, strPdf, strPdf})
            Dim doc As frmConfigSenderNumDocAdd = Nothing
            Dim intSenderKey As Integer = 0
            ' Finds the row whose first column is this run's tag. It is found afresh each time
            ' because the list may be rebuilt after the papers window closes.
            Dim fnRow = Function(cfg As frmConfigMessage) cfg.lvSenderNum.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strTag)
            ' Private instance members, needed to reach the file dialog's internal window type and
            ' its fields.
            Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The settings window's fill does the whole attempt: it records the row's status,
            ' opens the papers window and then tries a second time.
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmConfigMessage), Sub(f)
                                                Dim cfg = DirectCast(f, frmConfigMessage)
                                                ' The sender key is read from the row's tag code. It
                                                ' names the uploaded files checked at the end.
                                                intSenderKey = CInt(RiverControl.RcCode.fnCtype(fnRow(cfg).Tag).fnCodeRow("SenderKey"))
                                                seen.Add("listed " & fnRow(cfg).SubItems(2).Text)
                                                fnRow(cfg).Selected = True
                                                Dialogs.Pump(100)
                                                ' This click blocks while the papers window is
                                                ' filled. The status column is then read again to
                                                ' see it change.
                                                Dialogs.Click(cfg.btnSenderDocAdd)
                                                seen.Add("listed " & fnRow(cfg).SubItems(2).Text)
                                                ' Papers under review aren't taken again.
                                                fnRow(cfg).Selected = True
                                                Dialogs.Pump(100)
                                                Dialogs.Click(cfg.btnSenderDocAdd)
                                                ' Cancel closes the settings window, so the click on
                                                ' the message screen's sender button returns.
                                                cfg.DialogResult = DialogResult.Cancel
                                            End Sub},
                {GetType(frmConfigSenderNumDocAdd), Sub(f)
                                                        ' A second showing of the papers window is noted and
                                                        ' cancelled instead of being filled again.
                                                        If doc IsNot Nothing Then
                                                            seen.Add("papers asked again")
                                                            f.DialogResult = DialogResult.Cancel
                                                            Return
                                                        End If
                                                        doc = DirectCast(f, frmConfigSenderNumDocAdd)
                                                        seen.Add("kind " & doc.txtSenderDiv.Text)
                                                        ' The first click shows the notice, then the file
                                                        ' dialog with the small photo, which is refused. The
                                                        ' name box stays empty and is recorded as "company
                                                        ' ".
                                                        Dialogs.Click(doc.btnImageCompany)
                                                        seen.Add("company " & doc.txtImageCompany.Text)
                                                        ' The second click attaches the PDF. The certificate
                                                        ' button's question is answered Yes and the PDF is
                                                        ' attached for it as well.
                                                        Dialogs.Click(doc.btnImageCompany)
                                                        Dialogs.Click(doc.btnImageCert)
                                                        seen.Add("company " & doc.txtImageCompany.Text & " " & doc.btnImageCompany.Text & ", cert " & doc.txtImageCert.Text & " " & doc.btnImageCert.Text)
                                                        Dialogs.Click(doc.btnOk)
                                                    End Sub},
                {GetType(CommonDialog).GetNestedType("DialogForm", flags), Sub(f)
                                                                                ' The folder typed in the dialog's name box and opened (the
                                                                                ' first time: later it opens in the last file's folder),
                                                                                ' then the file's name and Open.
                                                                                Dim cboName = DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(doc.OpenFileDialog1), ComboBox)
                                                                                ' The name box and Open button are read from
                                                                                ' FileDialog's private fields on the papers window's
                                                                                ' own dialog. doc is set before that window clicks
                                                                                ' its buttons, so it isn't Nothing here.
                                                                                Dim btnOpen = DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(doc.OpenFileDialog1), Button)
                                                                                ' (The dialog is shown again with its last answer still set.)
                                                                                f.DialogResult = DialogResult.None
                                                                                ' (Mono's dialog hangs when its folder is changed while it
                                                                                ' still draws the shown folder's thumbnails, as on a later show.)
                                                                                If files.Count = 3 Then
                                                                                    ' Only on the first showing, while all three files
                                                                                    ' are still queued, is the folder typed and opened.
                                                                                    cboName.Text = strFolder
                                                                                    Dialogs.Click(btnOpen)
                                                                                End If
                                                                                ' (The folder loads in the background and clears the box.)
                                                                                Dim strFile As String = Path.GetFileName(files.Dequeue())
                                                                                ' The file name is typed again and Open clicked
                                                                                ' every 200 ms until the dialog closes with OK, or
                                                                                ' for at most 10 seconds.
                                                                                Dim sw As Stopwatch = Stopwatch.StartNew()
                                                                                Do
                                                                                    Dialogs.Pump(200)
                                                                                    cboName.Text = strFile
                                                                                    Dialogs.Click(btnOpen)
                                                                                Loop Until f.DialogResult = DialogResult.OK OrElse sw.ElapsedMilliseconds > 10000
                                                                            End Sub},
                {GetType(MessageBox).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm"), Sub(f) f.DialogResult = DialogResult.Yes},
                {GetType(RiverControl.frmMessageBox), Sub(f) f.DialogResult = If(f.Controls.OfType(Of Label)().Any(Function(l) l.Text.Contains("통신서비스 이용증명원을 첨부")), DialogResult.Yes, DialogResult.OK)}}
            ' The sender button opens the message settings modally. The driver answers every
            ' window in the chain, including the framework's own message box, which it answers
            ' Yes.
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(sms.btnSenderList)
            End Using
            ' The papers window showed the sender kind for a landline number.
            Assert.Contains("kind 일반번호", seen)
            ' The notice once, before the first file only.
            Assert.Single(seen, Function(s) s.StartsWith("frmKsNetDocumentNotice"))
            Assert.Contains(seen, Function(s) s.Contains("첨부파일은 50KB 이상의 선명한 이미지를 등록하여 주세요."))
            Assert.Contains("company ", seen)
            Assert.Contains("company 서류.pdf 전송 완료, cert 서류.pdf 전송 완료", seen)
            Assert.Contains(seen, Function(s) s.Contains("발신번호 서류가 등록되었습니다"))
            ' Uploaded where the reviewers look, and the list shows the papers under review.
            Assert.Equal({"listed 서류미제출", "listed 확인중"}, seen.Where(Function(s) s.StartsWith("listed ")))
            Assert.Contains(seen, Function(s) s.Contains("현재 제출하신 서류를 검토중입니다."))
            ' Lists every file under the server's "ftp" folder, so stray uploads would also fail
            ' the comparison below.
            Dim uploaded As String() = Directory.GetFiles(Path.Combine(ftp.Root, "ftp"), "*", SearchOption.AllDirectories)
            ' The upload folder is the user key modulo 10, then the user key. For example, key
            ' 1234 gives sender/4/1234.
            Dim strDir As String = Path.Combine(ftp.Root, "ftp", "sender", (VARS.VARS_LOGIN_USER_KEY Mod 10).ToString(), VARS.VARS_LOGIN_USER_KEY.ToString())
            ' Exactly two files, each named with the sender key and a 1 or 2 prefix, both as .pdf.
            ' They are sorted by path so the order matches.
            Assert.Equal({Path.Combine(strDir, intSenderKey & "_1사업자등록증.pdf"), Path.Combine(strDir, intSenderKey & "_2이용증명원.pdf")}, uploaded.OrderBy(Function(u) u))
            ' Each upload's text equals the PDF written at the start.
            Assert.All(uploaded, Sub(u) Assert.Equal(File.ReadAllText(strPdf), File.ReadAllText(u)))
        Finally
            ' Runs even after a failed assert: closes the host, stops the FTP server and removes
            ' the run's folder.
            host.Dispose()
            ftp.Dispose()
            Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub PayServiceMerchantRequestShowsInServiceSettings()
        Session.SignIn()
        Dim seen As New List(Of String)
        ' Opens the settings window on page "S".
        Dim frm As frmConfigService = fnServiceSettings("S")
        Try
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmInnoPayMerchantAddReq), Sub(f)
                                                        Dim req = DirectCast(f, frmInnoPayMerchantAddReq)
                                                        seen.Add("given " & req.txtUserName.Text)
                                                        ' A merchant ID unique to this run, typed with the
                                                        ' shop's name and business number.
                                                        req.txtMid.Text = "mid" & Guid.NewGuid().ToString("N").Substring(0, 6)
                                                        req.txtCompanyTitle.Text = "테스트 공방"
                                                        req.txtBusinessNum1.Text = "123"
                                                        req.txtBusinessNum2.Text = "45"
                                                        req.txtBusinessNum3.Text = "67890"
                                                        Dialogs.Click(req.btnOk)
                                                    End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(frm.btnInnoPayMerchantAddReq)
            End Using
            ' The request window came with the signed-in user's name filled in.
            Assert.Contains("given " & VARS.VARS_LOGIN_USER_NAME, seen)
            Assert.Contains(seen, Function(s) s.Contains("가맹점 등록 요청이 접수되었습니다"))
            ' The settings window reads the request back: asked for, and not to be asked again.
            Assert.Equal("신청", frm.txtInnoPayStatus.Text)
            Assert.False(frm.btnInnoPayMerchantAddReq.Enabled)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ' The plan change lists the service's plans and the member limit its tiers; each
    ' refuses OK with none chosen, then goes the paid way and ends unpaid, the plan and the period
    ' as they were.
    <Fact>
    Public Sub PlanChangeAndMemberLimitEndUnpaidWithThePlanAndPeriodUnchanged()
        Session.SignIn()
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        ' Taken before both payment flows, so the end can show that neither unpaid request changed
        ' the period or the plan.
        Dim strBefore As String = fnUseInfo()
        Try
            ' The plan change: the current plan, the list, OK refused with none chosen, then the
            ' second plan.
            Dim seen As New List(Of String)
            Dim shown As New List(Of String)
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmUserUsePlanUpgrade), Sub(f)
                                                     Dim up = DirectCast(f, frmUserUsePlanUpgrade)
                                                     ' Records the mode switch, the current plan name and
                                                     ' price, the plan table's rows as "name price", and
                                                     ' the combo's items.
                                                     shown.Add(String.Join("|", up.rsUpgradeDiv.Checked, up.txtPriceName.Text, up.txtMonthPrice.Text,
                                                                           String.Join(",", up.lvPricceTable.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.SubItems(1).Text)),
                                                                           String.Join(",", up.cboPremiumPrice.Items.Cast(Of Object)())))
                                                     ' OK with no plan chosen shows the choose-a-plan
                                                     ' message. The pause lets the driver close it before
                                                     ' the choice is made.
                                                     Dialogs.Click(up.btnOk)
                                                     Dialogs.Pump(300)
                                                     ' Index 2 is plan 2, since index 0 is the
                                                     ' placeholder. The price after the change becomes
                                                     ' 33,000, and the amount to pay must be above zero.
                                                     up.cboPremiumPrice.SelectedIndex = 2
                                                     shown.Add(up.txtMonthPriceAfter.Text & "|" & (up.txtPaymentMoney.GetMoneyValueInt > 0))
                                                     Dialogs.Click(up.btnOk)
                                                 End Sub}}
            ' The payer windows are filled with the same answers as in the extension test.
            sbPayerByCard(fills)
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuUsePlanUpgrade.PerformClick()
            End Using
            ' The first entry is the window as opened and the second the state after choosing plan
            ' 2.
            Assert.Equal({"True|플랜 1|11,000원|플랜 1 11,000,플랜 2 33,000,플랜 3 55,000|플랜 선택,플랜 1,플랜 2,플랜 3", "33,000|True"}, shown)
            Assert.Contains(seen, Function(s) s.Contains("변경할 플랜을 선택하여 주세요."))
            Assert.Contains(seen, Function(s) s.Contains("결제 처리가 되지 않았습니다."))
            ' The newest billing request is the plan change.
            Assert.Equal("pricetable", fnPays().Last()("PayDiv").ToString())

            ' The member limit: the same window on the tiers, the first above the plan's limit.
            Dim seenLimit As New List(Of String)
            shown.Clear()
            ' Replaces only the upgrade window's fill; the payer entries added by sbPayerByCard
            ' stay in the dictionary.
            fills(GetType(frmUserUsePlanUpgrade)) = Sub(f)
                                                        Dim up = DirectCast(f, frmUserUsePlanUpgrade)
                                                        ' Records the mode switch (off here), the first tier
                                                        ' row's second and eighth cells, the tier combo's
                                                        ' item count, and its second item.
                                                        shown.Add(String.Join("|", up.rsUpgradeDiv.Checked, up.lvMemberLimit.Items(0).SubItems(1).Text, up.lvMemberLimit.Items(0).SubItems(7).Text,
                                                                              up.cboPriceMemberLimit.Items.Count, up.cboPriceMemberLimit.Items(1).ToString()))
                                                        Dialogs.Click(up.btnOk)
                                                        Dialogs.Pump(300)
                                                        ' Index 1 picks the first tier. The price after the
                                                        ' change is 16,500, and the amount to pay must be
                                                        ' above zero.
                                                        up.cboPriceMemberLimit.SelectedIndex = 1
                                                        shown.Add(up.txtMonthPriceAfter.Text & "|" & (up.txtPaymentMoney.GetMoneyValueInt > 0))
                                                        Dialogs.Click(up.btnOk)
                                                    End Sub
            ' seenLimit is a separate list, so these asserts see only what the member-limit round
            ' showed.
            Using driver As Timer = fnDriver(seenLimit, fills)
                main.mnuUseMemberLimit.PerformClick()
            End Using
            ' Expected: tier mode, the first row's "5,000" and "100,000", eight combo items with
            ' the first tier second, and then 16,500 with a positive amount to pay.
            Assert.Equal({"False|5,000|100,000|8|단계 1(5,000명)", "16,500|True"}, shown)
            Assert.Contains(seenLimit, Function(s) s.Contains("변경할 플랜을 선택하여 주세요."))
            Assert.DoesNotContain(seenLimit, Function(s) s.Contains("무료 요금제는"))
            Assert.Contains(seenLimit, Function(s) s.Contains("결제 처리가 되지 않았습니다."))
            Assert.Equal("limitmember", fnPays().Last()("PayDiv").ToString())
            ' After both unpaid requests the period and plan are as before.
            Assert.Equal(strBefore, fnUseInfo())
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CallRecordIsNotedFromTheMessageScreensCallList()
        Session.SignIn()
        Dim strPhone As String = fnMobile()
        ' A memo ending with the number's last four digits, so it belongs to this run's record.
        Dim strMemo As String = "다시 전화 " & strPhone.Substring(7)
        ' An incoming call as caller ID stores it (the device tests raise it on the stand-ins).
        FUNC_CID.fnPhoneInsert(strPhone, "0212345678", True)
        ' The call is stored before the message screen loads, so its first list load can include
        ' it.
        Dim seen As New List(Of String)
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        Using New Dialogs()
            host.Controls.Add(sms)
            host.Show()
            Dialogs.Pump(500)
            ' Switching tabs starts the call list's first load.
            sms.TabControl1.SelectedTab = sms.tabCallList
            ' A tab change while the first load runs only stops it: the list's refresh button then
            ' loads it, as a user would click it.
            Dim fnListed = Function() sms.lvSmsCallList.Items.Cast(Of ListViewItem)().Any(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("PhoneNumber").ToString() = strPhone)
            ' Tells whether this run's number is in the list, by the PhoneNumber in each row's tag
            ' code.
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Pump(200)
                ' Clicks refresh only while no load is running and the number is still missing, so
                ' a running load isn't cut short by a new request.
                If Not sms.BackgroundWorker1.IsBusy AndAlso Not fnListed() Then Dialogs.Click(sms.btnCallRefresh)
            Loop Until (fnListed() AndAlso Not sms.BackgroundWorker1.IsBusy) OrElse sw.ElapsedMilliseconds > 10000
        End Using
        Try
            ' Single fails if the number is listed twice. The selected row is the one the modify
            ' button acts on.
            sms.lvSmsCallList.Items.Cast(Of ListViewItem)().Single(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("PhoneNumber").ToString() = strPhone).Selected = True
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmMemberCallModify), Sub(f)
                                                   Dim frm = DirectCast(f, frmMemberCallModify)
                                                   ' Records the receive-or-send label and the phone
                                                   ' number with hyphens removed.
                                                   seen.Add("shown " & frm.txtReceiverDiv.Text & " " & frm.txtPhoneNumber.Text.Replace("-", ""))
                                                   frm.chkCallReqTF.Checked = True
                                                   frm.txtCallEtcMemo.Text = strMemo
                                                   Dialogs.Click(frm.btnOk)
                                               End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                Dialogs.Click(sms.btnCallModify)
            End Using
            Assert.Contains("shown 수신 " & strPhone, seen)
            Assert.Contains(seen, Function(s) s.Contains("통화 내역이 수정되었습니다."))
            ' The stored record now carries the memo and the call-request flag.
            Dim rowCall As DataRow = fnCalls(strPhone).Single()
            Assert.Equal(strMemo, rowCall("CallEtcMemo").ToString())
            Assert.True(CBool(rowCall("CallReqTF")))
        Finally
            host.Dispose()
        End Try
    End Sub

    ' The message screen's call list narrows by its dates, its keyword and its staff member:
    ' of a number's call today, its call of months ago (stored by the test's own call), another
    ' number's call today and one a staff member took, the number typed finds today's alone, the
    ' staff member chosen the one they took; the call statistics count today's three by day.
    <Fact>
    Public Sub CallListNarrowsByDateKeywordAndStaff()
        Session.SignIn()
        Dim strPhone As String = fnMobile()
        Dim strOther As String = fnMobile()
        ' Two calls stored today, one for each number.
        FUNC_CID.fnPhoneInsert(strPhone, "0212345678", True)
        FUNC_CID.fnPhoneInsert(strOther, "0212345678", True)
        ' Stores a call for the same number 100 days ago. The list's default dates should leave it
        ' out.
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_CALL_INSERT",
                                   New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@PhoneNumber", strPhone),
                                   New SqlParameter("@RegDate", Now.AddDays(-100)))
        ' A call taken by a staff member.
        Dim strStaff As String = "수신" & strOther.Substring(7)
        Dim strTaken As String = fnMobile()
        ' LoginKey 0 adds a new staff member under a name unique to this run.
        DBCONN.fnGetExecProcScalar(0, "CS_LOGINUSER_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", 0), New SqlParameter("@LoginName", strStaff))
        ' Reloads the shared combo data before the message control is created, so the staff combo
        ' it fills includes the new staff member.
        VARS_COMBO.fnInitDataSet()
        ' A received call on a third number, taken by that staff member.
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_CALL_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PhoneNumber", strTaken), New SqlParameter("@ReceiveTF", True), New SqlParameter("@RcvUserName", strStaff))
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        Try
            Using New Dialogs()
                host.Controls.Add(sms)
                host.Show()
                Dialogs.Pump(500)
                sms.TabControl1.SelectedTab = sms.tabCallList
                ' Typing the number sets the keyword the next load searches for.
                sms.txtCallKeyword.Text = strPhone
                ' A search asked for while the list still loads is dropped by the list (which then
                ' shows the unfiltered load): asked again until the search's answer is shown.
                Dim fnRows = Function() sms.lvSmsCallList.Items.Cast(Of ListViewItem)().Select(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("PhoneNumber").ToString()).ToList()
                Dim sw As Stopwatch = Stopwatch.StartNew()
                Do
                    Dialogs.Pump(200)
                    ' Refresh is clicked only when no load is running and the list isn't yet
                    ' exactly this number, so a search dropped during the first load is asked
                    ' again.
                    If Not sms.BackgroundWorker1.IsBusy AndAlso Not fnRows().SequenceEqual({strPhone}) Then Dialogs.Click(sms.btnCallRefresh)
                Loop Until (fnRows().SequenceEqual({strPhone}) AndAlso Not sms.BackgroundWorker1.IsBusy) OrElse sw.ElapsedMilliseconds > 10000
                ' Only today's call for the number is listed, not the one from 100 days ago.
                Assert.Equal({strPhone}, fnRows())
                ' The staff member chosen: the call they took alone.
                sms.txtCallKeyword.Text = ""
                ' The keyword is cleared first so the two filters don't combine. The staff member
                ' is chosen by the combo item's text.
                sms.cboRcvUserName.SelectedItem = sms.cboRcvUserName.Items.Cast(Of Object)().Single(Function(c) c.ToString() = strStaff)
                sw.Restart()
                Do
                    Dialogs.Pump(200)
                    If Not sms.BackgroundWorker1.IsBusy AndAlso Not fnRows().SequenceEqual({strTaken}) Then Dialogs.Click(sms.btnCallRefresh)
                Loop Until (fnRows().SequenceEqual({strTaken}) AndAlso Not sms.BackgroundWorker1.IsBusy) OrElse sw.ElapsedMilliseconds > 10000
                Assert.Equal({strTaken}, fnRows())

                ' The call statistics of the period shown count today's three received calls, not
                ' the one of months ago.
                sms.TabControl1.SelectedTab = sms.tabCallStatus
                Dim stats As New List(Of String)
                sw.Restart()
                Do
                    Dialogs.Pump(200)
                    ' Rows are read only when no load is running, and refresh is clicked while
                    ' none have come yet.
                    If Not sms.BackgroundWorker1.IsBusy Then stats = sms.lvSmsCallStatus.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.Text, i.SubItems(1).Text, i.SubItems(2).Text, i.SubItems(4).Text)).ToList()
                    If Not sms.BackgroundWorker1.IsBusy AndAlso stats.Count = 0 Then Dialogs.Click(sms.btnCallStatusRefresh)
                Loop Until stats.Count > 0 OrElse sw.ElapsedMilliseconds > 10000
                ' A single row for today's date, with the counts 3, 0 and 3 in the second, third
                ' and fifth cells. The call from 100 days ago is not counted.
                Assert.Equal({Now.Day & "일|3|0|3"}, stats)
            End Using
        Finally
            host.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NonMemberMenuItems()
        Session.SignIn()
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        Dim strName As String = "방문객" & Guid.NewGuid().ToString("N").Substring(0, 4)
        Try
            ' Attendance: a visitor's name and the health questions answered, stored as the
            ' non-member's entry.
            Dim seen As New List(Of String)
            Dim fills As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmNonMemberAttendAdd), Sub(f)
                                                     ' The name is unique to this run, and each health
                                                     ' question is answered "No".
                                                     Dim frm = DirectCast(f, frmNonMemberAttendAdd)
                                                     frm.txtNonMemberName.Text = strName
                                                     frm.chkAsk1No.Checked = True
                                                     frm.chkAsk2No.Checked = True
                                                     frm.chkAsk3No.Checked = True
                                                     Dialogs.Click(DirectCast(f, frmNonMemberAttendAdd).btnOk)
                                                 End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuNonAttendAdd.PerformClick()
            End Using
            Assert.Contains(seen, Function(s) s.Contains("비회원 출입 등록이 완료되었습니다."))
            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_NONMEMBER_ATTEND_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@AttendKey", 0))
            ' The attendance list holds one entry with this name.
            Assert.Single(dt.Rows.Cast(Of DataRow)(), Function(r) r("NonMemberName").ToString() = strName)

            ' The display name: changed, and read back at the next sign-in's settings load.
            seen.Clear()
            fills = New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmNonMemberModify), Sub(f)
                                                  ' The old display name is recorded; the assert below
                                                  ' expects the default.
                                                  seen.Add("old " & DirectCast(f, frmNonMemberModify).txtOldName.Text)
                                                  DirectCast(f, frmNonMemberModify).txtNewName.Text = strName
                                                  Dialogs.Click(DirectCast(f, frmNonMemberModify).btnOk)
                                              End Sub}}
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuNoMemberModify.PerformClick()
            End Using
            Assert.Contains("old 비회원", seen)
            Assert.Contains(seen, Function(s) s.Contains("비회원 표시명이 변경되었습니다."))
            ' Clearing the name and running the sign-in settings load shows that the new name
            ' comes from the server, not from memory.
            VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER = ""
            FUNC_LOGIN.sbLoginUserConfig()
            Assert.Equal(strName, VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER)

            ' Reservation, counsel, message and fax open their windows for a non-member.
            Dim opened As New List(Of String)
            ' Records each window's type and closes it with Cancel, so nothing is created.
            Dim fnClose As Action(Of Form) = Sub(f)
                                                 opened.Add(f.GetType().Name)
                                                 f.DialogResult = DialogResult.Cancel
                                             End Sub
            fills = New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmMemberReserveAdd), fnClose}, {GetType(frmMemberCounselAdd), fnClose},
                {GetType(frmSmsSendNoMember), fnClose}, {GetType(frmFaxSend), fnClose}}
            Using driver As Timer = fnDriver(seen, fills)
                main.mnuNonReserveAdd.PerformClick()
                main.mnuNonCounselAdd.PerformClick()
                main.mnuNonSmsSend.PerformClick()
                main.mnuNonFaxSend.PerformClick()
            End Using
            ' The order matches the click order because each PerformClick blocks until its modal
            ' window closes.
            Assert.Equal({"frmMemberReserveAdd", "frmMemberCounselAdd", "frmSmsSendNoMember", "frmFaxSend"}, opened)
        Finally
            ' Restores the default display name on the server and in memory, even when an assert
            ' failed.
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_UPDATE_NONMEMBER", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberName", "비회원"))
            VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER = "비회원"
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TopBarSwitchesShopShowsBoardAndLogsOut()
        Session.SignIn()
        ' Two shops of the head company, as the shop register window adds them.
        Dim strTag As String = Guid.NewGuid().ToString("N").Substring(0, 4)
        Dim intShops As New List(Of Integer)
        For Each strShop As String In {"강남점", "부산점"}
            ' Two shops under the account's head company, each with a suffix unique to this run.
            ' Their keys are kept in order to check which one becomes current.
            intShops.Add(CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_INSERT_HEAD",
                                New SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY),
                                New SqlParameter("@UserName", "점장"),
                                New SqlParameter("@UserMobile", "01099990000"),
                                New SqlParameter("@UserEmailId", strShop & strTag & "@shop.test"),
                                New SqlParameter("@UserPwd", ""),
                                New SqlParameter("@HeadCompanyName", strShop & strTag),
                                New SqlParameter("@UserDivKey", 0),
                                New SqlParameter("@AddressSido", ""),
                                New SqlParameter("@HeadEtcMemo", ""),
                                New SqlParameter("@StatusUseTF", True))))
        Next
        Dim seen As New List(Of String)
        ' One driver answers the program's windows throughout: the new shop's greeting comes from
        ' the main window's timer, whenever it ticks.
        Dim fills As New Dictionary(Of Type, Action(Of Form))
        ' The driver starts before the main window and runs for the whole test. Its tick reads
        ' this same dictionary, so the login entry added later takes effect without a new driver.
        Dim driver As Timer = fnDriver(seen, fills)
        Dim main As New frmMainMdi5()
        main.Show()
        Dialogs.Pump(1500)
        Dim top As ucMainTopNew = main.UcMainTopNew1
        Try
            ' The shop switch lists the shops; the second is chosen and becomes the current shop.
            Assert.True(top.lblHeadUser.Visible)
            ' Clicking the shop label opens its context menu, and the pause lets it show.
            Dialogs.Click(top.lblHeadUser)
            Dialogs.Pump(200)
            ' The menu's item clicked, as the mouse raises it on the menu.
            Dim item As ToolStripItem = top.cmsHeadUser.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "부산점" & strTag)
            ' Invokes the menu's protected OnItemClicked through reflection, which raises
            ' ItemClicked for that item as a mouse click would.
            GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(top.cmsHeadUser, {New ToolStripItemClickedEventArgs(item)})
            Dialogs.Pump(500)
            ' The second shop becomes current: its key is the signed-in key and its name is in the
            ' title.
            Assert.Equal(intShops(1), VARS.VARS_LOGIN_USER_KEY)
            Assert.Equal("부산점" & strTag, top.lblCompanyTitle.Text)
            ' The current shop's menu item is disabled, and the other shop's item stays enabled.
            Assert.False(top.cmsHeadUser.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "부산점" & strTag).Enabled)
            Assert.True(top.cmsHeadUser.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "강남점" & strTag).Enabled)

            ' The customer board opens in the main panel.
            Dialogs.Click(top.lblCustomerBoard)
            Dialogs.Pump(500)
            ' The customer board control is now inside the main panel.
            Assert.Contains(main.pnlMainContainer.Controls.Cast(Of Control)(), Function(c) TypeOf c Is ucCustomerCenter)

            ' Logout: the main window hides, the login window asks again, and signing in brings
            ' the main window back for the account.
            Dim shownLogin As New List(Of Boolean)
            fills(GetType(frmLogin)) = Sub(f)
                                           Dim login = DirectCast(f, frmLogin)
                                           ' Taken at the moment the login window appears. False
                                           ' means the main window was hidden and the signed-in
                                           ' key cleared before the login window asked again.
                                           shownLogin.Add(main.Visible OrElse VARS.VARS_LOGIN_USER_KEY <> 0)
                                           login.txtUserId.Text = ServerFixture.UserId
                                           login.txtUserPwd.Text = ServerFixture.UserPwd
                                           Dialogs.Click(login.btnLogin)
                                       End Sub
            ' The logout click returns only after the login window has been answered, so the
            ' asserts below see the state after signing in again.
            Dialogs.Click(top.lblLogout)
            Assert.Equal({False}, shownLogin)
            ' Signing in again brings back the fixture's own account, not the shop chosen earlier.
            Assert.Equal(ServerFixture.UserKey, VARS.VARS_LOGIN_USER_KEY)
            Assert.True(main.Visible)
        Finally
            ' The driver isn't in a Using block, so it is disposed here after the main window.
            main.Dispose()
            driver.Dispose()
        End Try
    End Sub
    ' A weekly plan of four (its repeat window), the second edited with 향후 일정 (it and
    ' the later ones take the new title, each on its own day; the first keeps its own), then the
    ' third deleted from the plan list with 향후 일정 (the third and fourth go).
    <Fact>
    Public Sub RepeatedPlanEditAndDeleteReachTheLaterOnes()
        Session.SignIn()
        Dim strTag As String = "RP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A random day 100 to 3099 days ahead keeps this run's plans apart from other runs'.
        Dim dtpDay As Date = Today.AddDays(100 + New Random().Next(0, 3000))
        ' The plans carrying this run's tag, sorted by date, so index 1 is the second week and
        ' index 2 the third.
        Dim fnPlans As Func(Of List(Of DataRow)) = Function() DBCONN.fnGetExecProcSelect(0, "CS_USER_PLAN_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@Keyword", strTag)).Rows.Cast(Of DataRow)().OrderBy(Function(r) CDate(r("PlanDate"))).ToList()
        Using ans As New ReserveTests.Answers()
            ' An end date 21 days after the start gives four weekly plans: days 0, 7, 14 and 21.
            ans.Fill(GetType(frmPlanLoopSet)) = Sub(f)
                                                    CType(f, frmPlanLoopSet).dtpEndDate.Value = dtpDay.AddDays(21)
                                                    Dialogs.Click(CType(f, frmPlanLoopSet).btnOk)
                                                End Sub
            ' The modify-option window is answered with the "after" choice, both for the edit and
            ' for the delete below.
            ans.Fill(GetType(frmPlanLoopModifyOption)) = Sub(f) Dialogs.Click(CType(f, frmPlanLoopModifyOption).btnSelectAfter)
            Dim add As New frmPlanAdd(dtpDay)
            add.Show()
            Dialogs.Pump(300)
            add.txtPlanTitle.Text = strTag & " 회의"
            Dialogs.Click(add.btnSaveLoop)
            Dialogs.Pump(300)
            add.Dispose()
            ' Opens the second plan by its key, retitles it and saves.
            Dim edit As New frmPlanAdd(CInt(fnPlans()(1)("PlanKey")))
            edit.Show()
            Dialogs.Pump(300)
            edit.txtPlanTitle.Text = strTag & " 회의 B"
            Dialogs.Click(edit.btnOk)
            Dialogs.Pump(300)
            edit.Dispose()
            ' Expected: the first plan keeps its title, and days 7, 14 and 21 take the new one.
            ' The tag is cut off the stored titles before comparing.
            Assert.Equal({0, 7, 14, 21}.Select(Function(d) dtpDay.AddDays(d).ToString("MM-dd") & If(d = 0, " 회의", " 회의 B")).ToArray(),
                         fnPlans().Select(Function(r) CDate(r("PlanDate")).ToString("MM-dd") & r("PlanTitle").ToString().Substring(strTag.Length)).ToArray())

            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim community As New ucCommunityList("tabBizPlan") With {.Dock = DockStyle.Fill}
            host.Controls.Add(community)
            host.Show()
            Dialogs.Pump(1000)
            ' 목록보기: the plan list in place of the calendar.
            community.rsPlanViewDiv.Checked = False
            community.dtpPlanDate.fnSetStartDate = dtpDay
            community.dtpPlanDate.fnSetEndDate = dtpDay.AddDays(30)
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                ' Waits until no load is running and at least four rows are listed, or at most 10
                ' seconds.
                Dialogs.Pump(200)
            Loop While (community.BackgroundWorker1.IsBusy OrElse community.lvPlan.Items.Count < 4) AndAlso sw.ElapsedMilliseconds < 10000
            ' Selects the third plan's row by the key in its tag code, then removes it with the
            ' "after" answer.
            community.lvPlan.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(CType(i.Tag, RiverControl.RcCode).fnCodeRow()("PlanKey")) = CInt(fnPlans()(2)("PlanKey"))).Selected = True
            Dialogs.Click(community.btnPlanRemove)
            Dialogs.Pump(500)
            ' Only the plans on days 0 and 7 remain.
            Assert.Equal({0, 7}.Select(Function(d) dtpDay.AddDays(d)).ToArray(), fnPlans().Select(Function(r) CDate(r("PlanDate")).Date).ToArray())
            host.Dispose()
        End Using
    End Sub

    ' The first-call message is the one for numbers no member holds (미등록 번호 수신시 전송할
    ' 메시지): a member's first call sends none.
    <Fact>
    Public Sub MembersFirstCallSendsNoFirstCallMessage()
        Session.SignIn()
        Dim strMember As String = fnMobile()
        Dim intMemberKey As Integer = fnAddMember("첫통화회원" & strMember.Substring(7), strMember)
        ' The shared settings for sending a message on a first call are switched on, with a number
        ' and a text.
        VARS_CID.VAR_CID_UNREG_SMS_SEND_TF = True
        VARS_CID.VAR_CID_UNREG_SMS_NUMBER = "0212345678"
        VARS_CID.VAR_CID_UNREG_SMS_MESSAGE = "첫 통화 감사합니다"
        Try
            ' The stored call returns the member's key, so the number was recognised as a
            ' member's.
            Assert.Equal(intMemberKey, FUNC_CID.fnPhoneInsert(strMember, "0212345678", True))
        Finally
            ' Only the sending flag is switched back off, so later calls send nothing.
            VARS_CID.VAR_CID_UNREG_SMS_SEND_TF = False
        End Try
        ' The account's message send queue has no entry for the member's number.
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CO_SMS..SP_TRAN_SEL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Assert.DoesNotContain(dt.Rows.Cast(Of DataRow)(), Function(r) r("Phone").ToString() = strMember)
    End Sub

    ' 회사일정 opens on this month: a plan of another day of the month (stored as the plan
    ' window stores it) is on its month calendar from the start.
    <Fact>
    Public Sub CompanyPlansOpenOnTheMonthsPlans()
        Session.SignIn()
        Dim strTitle As String = "월일정-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The first of the month at 10:00, or the 2nd when today is the 1st, so the plan falls on
        ' another day of this month. For example, on the 17th, AddDays(-16) gives the 1st.
        Dim dtmDay As Date = If(Today.Day = 1, Today.AddDays(1), Today.AddDays(1 - Today.Day)).AddHours(10)
        DBCONN.fnGetExecProcScalar(0, "CS_USER_PLAN_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PlanKey", 0),
                                   New SqlClient.SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY), New SqlClient.SqlParameter("@PlanDate", dtmDay),
                                   New SqlClient.SqlParameter("@PlanTitle", strTitle))
        Using New Dialogs()
            Dim host As New Form With {.Width = 1300, .Height = 850}
            Dim community As New ucCommunityList("tabBizPlan") With {.Dock = DockStyle.Fill}
            host.Controls.Add(community)
            host.Show()
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Pump(200)
            Loop While (community.BackgroundWorker1.IsBusy OrElse sw.ElapsedMilliseconds < 1000) AndAlso sw.ElapsedMilliseconds < 10000
            ' The month calendar's appointments include the stored plan's title.
            Assert.Contains(community.UcCalendar1.getCalendar.Appointments.Cast(Of RiverSchedule.Data.Appointment)(), Function(a) a.Subject.Contains(strTitle))
            host.Dispose()
        End Using
    End Sub

    ' A missed call, stored as the main window stores the device's missed calls, is listed
    ' as 수신 and 부재, and the call list's footer counts it under 부재.
    <Fact>
    Public Sub MissedCallCountsAsMissed()
        Session.SignIn()
        Dim strPhone As String = fnMobile()
        ' Stores the missed call directly, dated now, for a number unique to this run.
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_CALL_INSERT_ABSENCE", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@PhoneNumber", strPhone), New SqlParameter("@RcvTelNumber", "0212345678"), New SqlParameter("@RegDate", Now))
        Dim host As New Form With {.Width = 1400, .Height = 900}
        Dim sms As New ucSms With {.Dock = DockStyle.Fill}
        Try
            Using New Dialogs()
                host.Controls.Add(sms)
                host.Show()
                Dialogs.Pump(500)
                sms.TabControl1.SelectedTab = sms.tabCallList
                sms.txtCallKeyword.Text = strPhone
                Dim fnRows = Function() sms.lvSmsCallList.Items.Cast(Of ListViewItem)().Select(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("PhoneNumber").ToString()).ToList()
                Dim sw As Stopwatch = Stopwatch.StartNew()
                Do
                    Dialogs.Pump(200)
                    ' Refresh is clicked only while no load is running and the list isn't yet
                    ' exactly this number.
                    If Not sms.BackgroundWorker1.IsBusy AndAlso Not fnRows().SequenceEqual({strPhone}) Then Dialogs.Click(sms.btnCallRefresh)
                Loop Until (fnRows().SequenceEqual({strPhone}) AndAlso Not sms.BackgroundWorker1.IsBusy) OrElse sw.ElapsedMilliseconds > 10000
                Dim item As ListViewItem = sms.lvSmsCallList.Items(0)
                ' The row is shown as received, and one of its cells says missed.
                Assert.Equal("수신", item.Text)
                Assert.Contains(item.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text = "부재")
                ' With the keyword narrowing the list to this number, the footer counts one
                ' received, none sent and one missed.
                Assert.Contains("수신 1건   |   발신 0건   |   부재 1건", sms.statusCall.Text)
            End Using
        Finally
            host.Dispose()
        End Try
    End Sub
End Class
