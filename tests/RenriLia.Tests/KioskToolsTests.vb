' Kiosk and tools menu: a pass sold through 회원권(W) (its receipt printed) and the check-in kiosk by phone
' number taking a visit off it (entry, exit, a third refused; a member without a pass and a number
' that matches no member refused) and its membership choice, the member panel's sales count and
' sum, the kiosk booking's member found by mobile, a products' bulk edit of one field, the kiosk
' payment screen with a declined card, the deferred
' sale started and settled (and a room's time membership taken alone, or picked of two, and its time
' taken off at settlement; the choice's refusals), a coupon made, given, used and refused once used, a label and a member
' form printed to a preview (and from its print button) or a file, a product label's barcode, and products and sales imported
' from Excel; the kiosks' notice hidden where none was saved, a non-member greeted by the non-member's
' name on the payment screen, and check-in by a card number's last four digits.
Imports System.Data.SqlClient

<Collection("Program")>
Public Class KioskToolsTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>A member added as the member forms add one (CS_MEMBER_INSERT with member key 0).</summary>
    Private Shared Function fnAddMember(strName As String, strMobile As String, Optional strKioskPwd As String = "") As Integer
        Return CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_INSERT",
                        New SqlParameter("@KioskPwd", strKioskPwd),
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

    ''' <summary>Eight digits of a mobile number of this test alone (the kiosk shows the 010).</summary>
    Private Shared Function fnDigits() As String
        Return (New Random()).Next(10000000, 99999999).ToString()
    End Function

    ''' <summary>Types the digits on the kiosk's keypad and presses its OK key.</summary>
    Private Shared Sub sbKeyIn(kiosk As frmKiosk, strDigits As String)
        Dim keys As Control() = {kiosk.btnNum0, kiosk.btnNum1, kiosk.btnNum2, kiosk.btnNum3, kiosk.btnNum4,
                                 kiosk.btnNum5, kiosk.btnNum6, kiosk.btnNum7, kiosk.btnNum8, kiosk.btnNum9}
        For Each c As Char In strDigits
            Dialogs.Click(keys(AscW(c) - AscW("0"c)))
        Next
        Dialogs.Click(kiosk.btnConfirm)
        Dialogs.Pump(300)
    End Sub

    <Fact>
    Public Sub PassSoldThroughItsButtonIsTakenAVisitAtTheKioskCheckIn()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strPass As String = "10회권 " & strTag
        Using New Dialogs()
            ' A 10-visit pass (1 month, 100,000원) as the product window adds it.
            Dim product As New frmProductAdd(0)
            product.Show()
            Dialogs.Pump(200)
            product.txtProductName.Text = strPass
            product.txtProductPrice.SetMoneyValue = 100000
            product.rdoProductType3.Checked = True
            product.nudLimitCount.Value = 10
            product.nudLimitMonth.Value = 1
            product.chkAttendPerWeek.Checked = True
            Dialogs.Click(product.btnOk)
            Dialogs.Pump(200)
            Assert.Equal(DialogResult.OK, product.DialogResult)
            product.Dispose()
            ' A new login reads the account's products by kind.
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
        Dim strDigits As String = fnDigits()
        Dim intMemberKey As Integer = fnAddMember("키오스크 김하늘", "010" & strDigits)
        Dim strNoPass As String = fnDigits()
        While strNoPass.Substring(4) = strDigits.Substring(4) : strNoPass = fnDigits() : End While
        fnAddMember("키오스크 이바다", "010" & strNoPass)

        ' 회원권(W) on the member's window sells the pass with its visits, in cash, its receipt ticked.
        Dim seen As New List(Of String)
        Dim dtmPrint As Date = Now
        FUNC_MEMBER.fnMemberPopup(Nothing, intMemberKey)
        Dim info As frmMemberInfo = Application.OpenForms.OfType(Of frmMemberInfo)().Last()
        Dialogs.Pump(500)
        Assert.True(info.btnPaymentAddService.Enabled)
        Dim sell As Action(Of Form) = Sub(f)
                                          Dim frm As frmMemberPaymentAddServiceNew = DirectCast(f, frmMemberPaymentAddServiceNew)
                                          Dialogs.Click(frm.btnProductType2)
                                          Dialogs.Pump(200)
                                          Dialogs.Click(frm.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strPass).txtProductTitle)
                                          Dialogs.Pump(200)
                                          Dialogs.Click(frm.btnOk)
                                      End Sub
        Dim pay As Action(Of Form) = Sub(f)
                                         Dim frm As frmMemberPaymentAddMethod = DirectCast(f, frmMemberPaymentAddMethod)
                                         Dialogs.Click(frm.chkPrintTF)
                                         Dialogs.Click(frm.btnOk)
                                     End Sub
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {{GetType(frmMemberPaymentAddServiceNew), sell}, {GetType(frmMemberPaymentAddMethod), pay}},
                   Sub()
                       Dialogs.Click(info.btnPaymentAddService)
                       Dialogs.Pump(300)
                   End Sub)
        Assert.Contains("frmMemberPaymentAddServiceNew", seen)
        Dim pass As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_MEMBER_PAYMENT_SELECT_SERVICE", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey)).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(strPass, pass("ProductName").ToString())
        Assert.Equal(10, CInt(pass("RemainCount")))
        info.Close()
        ' The receipt on the printer: the member's name and mobile lines stand 4 mm (11.3 pt) apart,
        ' and the name ends at the receipt's right edge (72 mm, 204 pt).
        Dim words As List(Of KeyValuePair(Of String, Double())) = fnPrintedWords(dtmPrint, strTag)
        Dim name As Double() = words.Single(Function(w) w.Key = "이름:").Value
        Assert.InRange(words.Single(Function(w) w.Key = "휴대폰:").Value(1) - name(1), 10.3, 12.3)
        Assert.InRange(words.Single(Function(w) w.Key = "김하늘").Value(2), 200, 206)
        Assert.InRange(words.Single(Function(w) w.Key = "김하늘").Value(1) - name(1), -2, 2)

        Using dialogs As New Dialogs()
            ' As the tools menu opens it (mnuKioskAttend: frmKiosk.Show()).
            Dim kiosk As New frmKiosk()
            kiosk.Show()
            Dialogs.Pump(800)
            Assert.Equal("010-", kiosk.txtMemberMobile.Text)

            ' A number that matches no member: the kiosk says so and stays on its keypad.
            Dim strOther As String = fnDigits()
            While {strDigits, strNoPass}.Any(Function(d) d.Substring(4) = strOther.Substring(4)) : strOther = fnDigits() : End While
            sbKeyIn(kiosk, strOther)
            Assert.True(kiosk.pnlMessage.Visible)
            Assert.Equal("일치하는 정보가 없습니다.", kiosk.txtMessage.Text)
            Assert.False(kiosk.pnlMemberInfo.Visible)

            ' A member without a pass is not let in.
            sbKeyIn(kiosk, strNoPass)
            Assert.Equal("키오스크 이바다님은 만기회원입니다.", kiosk.txtAttendMessage.Text)
            Dialogs.Click(kiosk.btnToStart)

            ' The member with the pass: the health questions come first, then the entry, a visit taken off.
            sbKeyIn(kiosk, strDigits)
            Assert.True(kiosk.pnlCovid19Check.Visible)
            Dialogs.Click(kiosk.btnSave)
            Assert.Equal("1번 문항 답변을 선택하세요.", kiosk.txtMessage.Text)
            Dialogs.Click(kiosk.chkAsk1No)
            Dialogs.Click(kiosk.chkAsk2No)
            Dialogs.Click(kiosk.chkAsk3No)
            Dialogs.Click(kiosk.btnSave)
            Dialogs.Pump(300)
            Assert.True(kiosk.pnlMemberInfo.Visible)
            Assert.Equal("키오스크 김하늘님께서 입장하였습니다.", kiosk.txtAttendMessage.Text)
            Assert.Equal(strPass, kiosk.txtProgramName.Text)
            Assert.StartsWith("잔여 9회", kiosk.txtProgramInfo.Text)
            Dim today As Label = {kiosk.imgAttSun, kiosk.imgAttMon, kiosk.imgAttTue, kiosk.imgAttWed, kiosk.imgAttThu, kiosk.imgAttFri, kiosk.imgAttSat}(CInt(Now.DayOfWeek))
            Assert.Equal(1, today.ImageIndex)
            Dialogs.Click(kiosk.btnToStart)

            ' The second check-in is the exit (no visit taken), a third is refused.
            sbKeyIn(kiosk, strDigits)
            Assert.Equal("키오스크 김하늘님께서 퇴장하였습니다.", kiosk.txtAttendMessage.Text)
            Assert.StartsWith("잔여 9회", kiosk.txtProgramInfo.Text)
            Dialogs.Click(kiosk.btnToStart)
            sbKeyIn(kiosk, strDigits)
            Assert.Equal("이미 출입 등록을 하였습니다.", kiosk.txtMessage.Text)
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("frmError") OrElse s.Contains("오류"))

            ' A mouse-down on its title strip (the window drag) no longer ends the program.
            Dim onDown As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            onDown.Invoke(kiosk.pnlHeadMove, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            Dialogs.Pump(200)
            kiosk.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MemberPanelSumsTheMembersOwnSalesAndKioskBookingFindsTheMemberByMobile()
        Session.SignIn()
        Dim strDigits As String = fnDigits()
        Dim intMemberKey As Integer = fnAddMember("패널 김하늘", "010" & strDigits)
        Dim intOtherKey As Integer = fnAddMember("패널 이바다", "010" & fnDigits())
        Dim fnSell As Action(Of Integer, Integer) =
            Sub(intKey, intPrice) DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intKey), New SqlParameter("@ProductKey", 0),
                                New SqlParameter("@ProductName", "패널상품"), New SqlParameter("@ProductType", 0), New SqlParameter("@PayCount", 1),
                                New SqlParameter("@PayPrice", intPrice), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now))
        fnSell(intMemberKey, 10000)
        fnSell(intMemberKey, 5000)
        fnSell(intOtherKey, 7000)

        ' The side panel of the sale windows: the member's own sales, counted and summed.
        Using New Dialogs()
            Dim host As New Form With {.Size = New Drawing.Size(400, 800)}
            Dim side As New ucSideMemberInfo With {.Dock = DockStyle.Fill}
            host.Controls.Add(side)
            host.Show()
            side.sbSetMemberInfo("A", intMemberKey)
            Dialogs.Pump(300)
            Assert.Equal("2건", side.txtPayCnt.Text)
            Assert.Equal("15,000원", side.txtPaySum.Text)
            host.Dispose()
        End Using

        ' The kiosk's booking: the whole mobile number finds the member (and not the other).
        Dim seen As New List(Of String)
        Dim booking As New frmKioskReserve()
        booking.Show()
        Dialogs.Pump(300)
        booking.txtMobile.Text = "010-" & strDigits.Substring(0, 4) & "-" & strDigits.Substring(4)
        Dim listed As New List(Of String)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {{GetType(frmKioskMemberSelect),
                   Sub(f)
                       Dim pick As frmKioskMemberSelect = DirectCast(f, frmKioskMemberSelect)
                       listed.AddRange(fnRows(pick.lvMember))
                       pick.lvMember.Items(0).Selected = True
                       Dialogs.Pump(100)
                       Dialogs.Click(pick.btnOk)
                   End Sub}},
                   Sub()
                       Dialogs.Click(booking.btnFind)
                       Dialogs.Pump(300)
                   End Sub)
        Assert.Single(listed)
        Assert.Contains("|패널 김하늘|", listed(0))
        Assert.Equal("패널 김하늘", booking.txtMemberName.Text)
        booking.Dispose()
    End Sub

    <Fact>
    Public Sub BulkEditWritesOnlyTheTickedFieldAndProductsStayTaxable()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        ' Two products as the product window adds them (과세, its default).
        Using New Dialogs()
            For Each intPrice As Integer In {7000, 9000}
                Dim product As New frmProductAdd(0)
                product.Show()
                Dialogs.Pump(200)
                product.txtProductName.Text = "일괄 " & strTag & " " & intPrice
                product.txtProductPrice.SetMoneyValue = intPrice
                Dialogs.Click(product.btnOk)
                Dialogs.Pump(200)
                product.Dispose()
            Next
        End Using

        ' 상품 → 상품 일괄 수정: both ticked, only the safety stock edited.
        Dim host As New Form With {.Size = New Drawing.Size(1300, 800)}
        Dim list As New ucProductList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        list.TabControl1.SelectedTab = list.tabProductModifyAll
        sbWait(list.BackgroundWorker1)
        list.txtModifyAllKeyword.Text = strTag
        Dialogs.Click(list.btnModifyAllKeyword)
        sbWait(list.BackgroundWorker1)
        Assert.Equal(2, list.lvModifyAll.Items.Count)
        For Each li As ListViewItem In list.lvModifyAll.Items
            li.Checked = True
        Next
        Dim seen As New List(Of String)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {{GetType(frmProductModifyAll),
                   Sub(f)
                       Dim edit As frmProductModifyAll = DirectCast(f, frmProductModifyAll)
                       edit.chkStableCount.Checked = True
                       edit.txtStableCount.Text = "5"
                       Dialogs.Click(edit.btnOk)
                   End Sub}},
                   Sub()
                       Dialogs.Click(list.btnModifyAllModify)
                       Dialogs.Pump(500)
                   End Sub, Function(s) DialogResult.Yes)
        Assert.Contains("frmProductModifyAll", seen)
        host.Dispose()

        Dim products As List(Of DataRow) = DBCONN.fnGetExecProcSelect(0, "CS_USER_PRODUCT_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                      New SqlParameter("@SearchKeyword", strTag)).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal({"5", "5"}, products.Select(Function(r) r("StableCount").ToString()))
        Assert.Equal({7000, 9000}, products.Select(Function(r) CInt(r("ProductPrice"))).OrderBy(Function(i) i))
        Assert.All(products, Sub(r) Assert.True(CBool(r("TaxFreeTF"))))
    End Sub

    ''' <summary>Answers the modal windows that open while it runs with the given handler.</summary>
    Private Shared Sub sbAnswer(answer As Action(Of Form), action As Action)
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal AndAlso f.Visible AndAlso answered.Add(f) Then answer(f)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub DeferredSaleIsStartedForMemberAndSettled()
        Session.SignIn()
        Dim strRoom As String = "후불룸 " & fnDigits()
        Dim strMember As String = "후불고객 " & fnDigits()
        fnAddMember(strMember, "010" & fnDigits())
        DBCONN.fnGetExecProcScalar(0, "CS_USER_RESERVEROOM_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@ReserveRoomKey", 0), New SqlParameter("@ReserveRoomName", strRoom), New SqlParameter("@RoomPwd", ""))

        ' As the tools menu opens it (mnuInstallSalePay: frmInstallSalePay.Show()).
        Dim frm As New frmInstallSalePay()
        frm.Show()
        Dialogs.Pump(1500)
        Dim sale As ucInstallSalePay = frm.UcInstallSalePay1
        Dim room As ucRoomItem = sale.pnlSales.Controls.OfType(Of ucRoomItem)().Single(Function(r) r.strRoomName = strRoom)

        ' Settling a room that isn't in use is refused.
        Using dialogs As New Dialogs()
            Dialogs.Click(room.txtRoomName)
            Dialogs.Click(sale.btnPay)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이용중인 방이 아닙니다."))
        End Using

        ' Start: the member search opens; the member is found by name and picked (no membership to
        ' deduct: its offer to register one is declined).
        Dim seen As New List(Of String)
        sbAnswer(Sub(f)
                     seen.Add(f.GetType().Name)
                     Dim search As frmMemberSearch = TryCast(f, frmMemberSearch)
                     If search Is Nothing Then f.DialogResult = DialogResult.No : Return
                     search.txtKeyword.Text = strMember
                     Dialogs.Click(search.btnSearch)
                     search.lvMember.Items(0).Selected = True
                     Dialogs.Click(search.btnOk)
                 End Sub, Sub()
                              Dialogs.Click(sale.btnStart)
                              Dialogs.Pump(500)
                          End Sub)
        Assert.Contains("frmMemberSearch", seen)
        Assert.True(room.isStart)
        Assert.Equal(strMember, room.strMemberName)

        ' A memo for the room in use, through its memo window.
        sbAnswer(Sub(f)
                     Dim memo As frmInstallSaleMemoInput = TryCast(f, frmInstallSaleMemoInput)
                     If memo Is Nothing Then Return
                     memo.txtMemo.Text = "창가 자리"
                     Dialogs.Click(memo.btnOk)
                 End Sub, Sub() Dialogs.Click(sale.btnMemoInput))
        Assert.Equal("창가 자리", room.strEtcMemo)

        ' Settle: nothing to charge, no sale entered; the room is free again and the settled use
        ' is in the recent list with its member and room.
        Using dialogs As New Dialogs()
            Dialogs.Click(sale.btnPay)
            Dialogs.Pump(1500)
            Assert.False(room.isStart)
            Dim item As ListViewItem = sale.lvPaymentInstallSale.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strRoom))
            Assert.Contains(item.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = strMember)
        End Using
        frm.Close()
    End Sub
    ''' <summary>
    ''' The words on the first page of the PDF that the printer stand-in (CUPS's PDF printer, in the
    ''' folder that the machine's cups-pdf setting names) made of a job printed since dtmFrom that
    ''' holds strText, read with pdftotext -bbox: each word and its box (x0, y0, x1, y1) in points.
    ''' </summary>
    Friend Shared Function fnPrintedWords(dtmFrom As Date, strText As String) As List(Of KeyValuePair(Of String, Double()))
        Dim strOut As String = ""
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            strOut = IO.File.ReadAllLines("/etc/cups/cups-pdf-RenriLia.conf").First(Function(l) l.StartsWith("Out ")).Substring(4).Trim()
            For Each strPdf As String In IO.Directory.GetFiles(strOut, "*.pdf").Where(Function(f) IO.File.GetLastWriteTime(f) >= dtmFrom.AddSeconds(-1))
                Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-bbox -l 1 """ & strPdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim strXml As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If strXml.Contains(strText) Then
                    Return Text.RegularExpressions.Regex.Matches(strXml, "<word xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)"" yMax=""([\d.]+)"">([^<]*)</word>").Cast(Of Text.RegularExpressions.Match)() _
                        .Select(Function(m) New KeyValuePair(Of String, Double())(m.Groups(5).Value, Enumerable.Range(1, 4).Select(Function(i) Double.Parse(m.Groups(i).Value, Globalization.CultureInfo.InvariantCulture)).ToArray())).ToList()
                End If
            Next
            Threading.Thread.Sleep(500)
        Loop While sw.ElapsedMilliseconds < 60000
        Throw New Xunit.Sdk.XunitException("no printed PDF holds " & strText & " in " & strOut)
    End Function
    ''' <summary>Saves a screenshot of the screen to /tmp/kiosk-NAME.png when KIOSK_SHOTS is set (a try by hand).</summary>
    Private Shared Sub sbShot(strName As String)
        If String.IsNullOrEmpty(Environment.GetEnvironmentVariable("KIOSK_SHOTS")) Then Return
        Dialogs.Pump(300)
        Process.Start("import", "-window root /tmp/kiosk-" & strName & ".png").WaitForExit()
    End Sub

    ''' <summary>
    ''' Runs act while the program's modal windows are answered: one whose type has a handler is
    ''' handed to it once (after the tick, so what it opens is answered too); the others are noted
    ''' in seen and answered OK, as Dialogs does.
    ''' </summary>
    Private Shared Sub sbAnswerBy(seen As List(Of String), handlers As Dictionary(Of Type, Action(Of Form)), act As Action, Optional answer As Func(Of String, DialogResult) = Nothing)
        Dim handed As New HashSet(Of Form)
        Using tmr As New Timer With {.Interval = 50}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If Not (f.Modal AndAlso f.Visible) Then Continue For
                                         If handlers.ContainsKey(f.GetType()) Then
                                             If Not handed.Add(f) Then Continue For
                                             seen.Add(f.GetType().Name)
                                             Dim dlg As Form = f
                                             dlg.BeginInvoke(Sub()
                                                                 Try
                                                                     handlers(dlg.GetType())(dlg)
                                                                 Catch ex As Exception
                                                                     seen.Add(ex.ToString())
                                                                     dlg.DialogResult = DialogResult.Cancel
                                                                 End Try
                                                             End Sub)
                                         Else
                                             Dim strSeen As String = f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text))
                                             seen.Add(strSeen)
                                             f.DialogResult = If(answer Is Nothing, DialogResult.OK, answer(strSeen))
                                         End If
                                     Next
                                 End Sub
            tmr.Start()
            act()
        End Using
    End Sub

    <Fact>
    Public Sub CouponIsMadeGivenToMemberUsedInSaleAndRefusedOnceUsed()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strMember As String = "쿠폰고객 " & strTag
        Dim intMemberKey As Integer = fnAddMember(strMember, "010" & fnDigits())
        Dim strProduct As String = "쿠폰상품 " & strTag
        Dim seen As New List(Of String)

        ' A product to sell, and a sender number for the coupon's message.
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)),
                   Sub()
                       Dim prod As New frmProductAdd(0)
                       prod.Show()
                       Dialogs.Pump(200)
                       prod.txtProductName.Text = strProduct
                       prod.txtProductPrice.SetMoneyValue = 10000
                       Dialogs.Click(prod.btnOk)
                       Dialogs.Pump(200)
                       prod.Dispose()
                       Dim snd As New frmConfigSenderNumAdd("SMS")
                       snd.Show()
                       Dialogs.Pump(200)
                       snd.txtSenderName.Text = "쿠폰 " & strTag
                       snd.txtSenderNumber.Text = "0212345678"
                       Dialogs.Click(snd.btnOk)
                       Dialogs.Pump(200)
                       snd.Dispose()
                       ' The message settings window reloads the numbers the windows offer.
                       Dim cfg As New frmConfigMessage("D")
                       cfg.Show()
                       Dialogs.Pump(500)
                       cfg.Dispose()
                   End Sub)

        ' Made and given, as the member list's coupon button issues one (fnCouponPub(True)): the
        ' coupon (2,000 off), the member ticked, the message sent.
        Dim handlers As New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmCouponAdd), Sub(f)
                                        Dim c As frmCouponAdd = DirectCast(f, frmCouponAdd)
                                        c.txtCouponTitle.Text = "가입 쿠폰 " & strTag
                                        c.rdoSaleType.Checked = False
                                        c.txtSalePrice.SetMoneyValue = 2000
                                        sbShot("coupon-add")
                                        Dialogs.Click(c.btnOk)
                                    End Sub},
            {GetType(frmCouponMemberAdd), Sub(f)
                                              Dim m As frmCouponMemberAdd = DirectCast(f, frmCouponMemberAdd)
                                              m.lvMember.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(RiverControl.RcCode.fnCtype(i.Tag).fnCodeRow("MemberKey")) = intMemberKey).Checked = True
                                              sbShot("coupon-member")
                                              Dialogs.Click(m.btnOk)
                                          End Sub},
            {GetType(frmCouponSmsSend), Sub(f)
                                            Dim s As frmCouponSmsSend = DirectCast(f, frmCouponSmsSend)
                                            sbShot("coupon-sms")
                                            Dialogs.Click(s.btnOk)
                                        End Sub}}
        sbAnswerBy(seen, handlers, Sub() FUNC_COUPON.fnCouponPub(True, 0, "", "", ""))
        Assert.Contains("frmCouponMemberAdd", seen)
        Assert.True(seen.Any(Function(s) s.Contains("할인쿠폰 전송이 완료되었습니다")), String.Join(vbLf, seen))
        Dim dtNumber As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_COUPON_NUMBER_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Dim strNumber As String = dtNumber.Rows.Cast(Of DataRow)().Single(Function(r) CInt(r("MemberKey")) = intMemberKey)("CouponNumber").ToString()

        ' Used: the member's sale of the product applies the coupon by its number, paid in cash.
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        sale.Show()
        Dialogs.Pump(300)
        sale.txtSearchKeyword.Text = strProduct
        Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverControl.RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
        Dialogs.Pump(200)
        Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strProduct).txtProductTitle)
        Dialogs.Pump(200)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmMemberCouponApply), Sub(f)
                                                Dim a As frmMemberCouponApply = DirectCast(f, frmMemberCouponApply)
                                                a.txtCouponNumber.Text = strNumber
                                                Dialogs.Click(a.btnCouponValidate)
                                                sbShot("coupon-apply")
                                                Dialogs.Click(a.btnOk)
                                            End Sub}},
                   Sub()
                       Dialogs.Click(sale.btnCouponApply)
                       Dialogs.Pump(300)
                   End Sub)
        Assert.Equal("8,000", sale.txtPayPrice.Text)
        Using dialogs As New Dialogs()
            Dialogs.Click(sale.btnOk)
            Dialogs.Pump(500)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        End Using
        sale.Dispose()

        ' Shown as used, and refused: the same number offered again.
        Dim again As New frmMemberCouponApply(intMemberKey, 10000)
        again.Show()
        Dialogs.Pump(200)
        again.txtCouponNumber.Text = strNumber
        Dialogs.Click(again.btnCouponValidate)
        sbShot("coupon-used")
        Assert.StartsWith("이미 사용한 할인쿠폰입니다. (", again.txtCouponStatus.Text)
        Assert.True(again.txtCouponNumber.Enabled)
        again.Dispose()
    End Sub
    ''' <summary>
    ''' The pages of the document a print preview window shows, drawn as the preview draws them but
    ''' onto A4 images at 100 dots per inch (the system preview needs a printer, and this machine
    ''' has none); the window is then closed. Saved to /tmp/kiosk-NAME-N.png on a try by hand.
    ''' </summary>
    Friend Shared Function fnPreviewPages(preview As PrintPreviewDialog, strName As String) As List(Of Drawing.Bitmap)
        sbShot(strName & "-preview")
        Dim doc As Drawing.Printing.PrintDocument = preview.Document
        Dim fnCall As Action(Of String, Object) = Sub(strMethod, arg) GetType(Drawing.Printing.PrintDocument).GetMethod(strMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(doc, {arg})
        Dim pages As New List(Of Drawing.Bitmap)
        fnCall("OnBeginPrint", New Drawing.Printing.PrintEventArgs())
        Dim e As Drawing.Printing.PrintPageEventArgs
        Do
            Dim bmp As New Drawing.Bitmap(827, 1169)
            bmp.SetResolution(100, 100)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
                g.Clear(Drawing.Color.White)
                e = New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(100, 100, 627, 969), New Drawing.Rectangle(0, 0, 827, 1169), Nothing)
                fnCall("OnPrintPage", e)
            End Using
            pages.Add(bmp)
        Loop While e.HasMorePages AndAlso pages.Count < 20
        fnCall("OnEndPrint", New Drawing.Printing.PrintEventArgs())
        If Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("KIOSK_SHOTS")) Then
            For i As Integer = 0 To pages.Count - 1
                pages(i).Save("/tmp/kiosk-" & strName & "-" & (i + 1) & ".png", Drawing.Imaging.ImageFormat.Png)
            Next
        End If
        preview.DialogResult = DialogResult.Cancel
        Return pages
    End Function

    ''' <summary>The count of dark pixels in the part of the image given (fractions of its size).</summary>
    Friend Shared Function fnInk(bmp As Drawing.Bitmap, x0 As Double, y0 As Double, x1 As Double, y1 As Double) As Integer
        Dim n As Integer = 0
        For x As Integer = CInt(bmp.Width * x0) To CInt(bmp.Width * x1) - 1
            For y As Integer = CInt(bmp.Height * y0) To CInt(bmp.Height * y1) - 1
                If bmp.GetPixel(x, y).GetBrightness() < 0.5 Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub LabelIsMadeAndMembersAddressPrintedToPreview()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strMember As String = "라벨고객 " & strTag
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", 0),
                                   New SqlParameter("@MemberName", strMember), New SqlParameter("@Gender", 1), New SqlParameter("@RegDate", Now),
                                   New SqlParameter("@MemberZip", "06236"), New SqlParameter("@MemberAddr", "서울 강남구 테헤란로 1"))
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        ' The member found on the list's address tab (searched by name) and ticked.
        Dim fnRow As Func(Of ListViewItem) = Function() list.lvMemberListAddr.Items.Cast(Of ListViewItem)().SingleOrDefault(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = strMember))
        Dim sw As Stopwatch = Stopwatch.StartNew()
        list.TabControl1.SelectedTab = list.tabMemberListAddr
        Do
            Dialogs.Pump(200)
            If Not list.BackgroundWorker1.IsBusy AndAlso fnRow() Is Nothing Then
                list.txtMemberSearchAddr.Text = strMember
                Dialogs.Click(list.btnMemberSearchAddr)
            End If
        Loop While (list.BackgroundWorker1.IsBusy OrElse fnRow() Is Nothing) AndAlso sw.ElapsedMilliseconds < 15000
        fnRow().Checked = True

        ' The label list (its button on the address tab): a new label, 2 across and 5 down.
        Dim strLabel As String = "주소라벨 " & strTag
        Dim seen As New List(Of String)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmLabelList), Sub(f)
                                        Dim lst As frmLabelList = DirectCast(f, frmLabelList)
                                        Dialogs.Click(lst.btnLabelAdd)
                                        Dialogs.Pump(300)
                                        sbShot("label-list")
                                        lst.DialogResult = DialogResult.OK
                                        Assert.Contains(lst.lvLabel.Items.Cast(Of ListViewItem)(), Function(i) i.Text = strLabel AndAlso i.SubItems(1).Text = "2 × 5")
                                    End Sub},
            {GetType(frmLabelAdd), Sub(f)
                                       Dim a As frmLabelAdd = DirectCast(f, frmLabelAdd)
                                       a.txtLabelName.Text = strLabel
                                       a.txtLabelWidth.Text = "9"
                                       a.txtLabelHeight.Text = "5"
                                       a.txtCountX.Text = "2"
                                       a.txtCountY.Text = "5"
                                       a.txtMarginTop.Text = "1"
                                       a.txtMarginLeft.Text = "1"
                                       a.txtGapHorizon.Text = "0"
                                       a.txtGapVertical.Text = "0"
                                       sbShot("label-add")
                                       Dialogs.Click(a.btnOk)
                                   End Sub}},
                   Sub() Dialogs.Click(list.btnAddrLabelList))
        Assert.True(seen.Any(Function(s) s.Contains("새로운 라벨이 등록되었습니다.")), String.Join(vbLf, seen))
        Assert.DoesNotContain(seen, Function(s) s.Contains("Exception"))

        ' Printed: the label picked, to the preview; the member's label is drawn in the first
        ' place (top left), the rest of the page stays blank. The preview's print button (the first
        ' of its tool bar) prints it.
        Dim pages As List(Of Drawing.Bitmap) = Nothing
        Dim dtmPrint As Date = Now
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(frmLabelPrint), Sub(f)
                                         Dim p As frmLabelPrint = DirectCast(f, frmLabelPrint)
                                         p.cboLabel.SelectedItem = p.cboLabel.Items.Cast(Of Object)().Single(Function(o) o.ToString() = strLabel)
                                         sbShot("label-print")
                                         Dialogs.Click(p.btnOk)
                                     End Sub},
            {GetType(PrintPreviewDialog), Sub(f)
                                              Dim bar As ToolBar = f.Controls.OfType(Of ToolBar)().Single()
                                              GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                                              pages = fnPreviewPages(DirectCast(f, PrintPreviewDialog), "label")
                                          End Sub}},
                   Sub() Dialogs.Click(list.btnAddrLabelPrint))
        Assert.True(pages IsNot Nothing, String.Join(vbLf, seen))
        Assert.Equal(1, pages.Count)
        Assert.True(fnInk(pages(0), 0.05, 0.05, 0.45, 0.16) > 100)
        Assert.Equal(0, fnInk(pages(0), 0.5, 0.03, 0.95, 0.95))
        ' On the printed page the name stands in the first label (10 to 100 mm across, 10 to 60 mm
        ' down: 28 to 283 pt, 28 to 170 pt).
        Dim name As Double() = fnPrintedWords(dtmPrint, strTag).Single(Function(w) w.Key.StartsWith(strTag)).Value
        Assert.InRange(name(0), 28, 283)
        Assert.InRange(name(2), 28, 283)
        Assert.InRange(name(1), 28, 170)
        host.Dispose()
    End Sub
    ''' <summary>An .xlsx sheet (MiniExcel, as the program reads one) in a folder of its own: the headings, then the rows.</summary>
    Private Shared Function fnSheet(rows As String()()) As String
        Dim strFile As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "renrilia-doc-" & Guid.NewGuid().ToString("N"))).FullName, "kiosk.xlsx")
        Dim sheet As List(Of Dictionary(Of String, Object)) = rows.Select(Function(r) Enumerable.Range(0, r.Length).ToDictionary(Function(i) "C" & i, Function(i) CObj(r(i)))).ToList()
        MiniExcelLibs.MiniExcel.SaveAs(strFile, sheet, printHeader:=False)
        Return strFile
    End Function

    ''' <summary>Waits for a list's background load to finish.</summary>
    Private Shared Sub sbWait(worker As ComponentModel.BackgroundWorker)
        Dialogs.Pump(300)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While worker.IsBusy AndAlso sw.ElapsedMilliseconds < 15000
            Dialogs.Pump(100)
        End While
        Dialogs.Pump(200)
    End Sub

    ' A form as the form editor saves one (kind 1 member, 2 label; size in mm) with one box whose
    ' kind, place, borders and alignment are given; the rest as the editor's defaults. Its key.
    Private Shared Function fnAddFormWithBox(intFormDiv As Integer, strFormName As String, intWidth As Integer, intHeight As Integer, intFontSize As Integer, box As Object(,)) As Integer
        Dim intFormKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_FORM_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@FormKey", 0),
                                   New SqlParameter("@FormDiv", intFormDiv), New SqlParameter("@FormName", strFormName), New SqlParameter("@FormLandscape", False),
                                   New SqlParameter("@FormWidth", intWidth), New SqlParameter("@FormHeight", intHeight), New SqlParameter("@FormType", 0),
                                   New SqlParameter("@FontName", "돋움"), New SqlParameter("@FontSize", intFontSize), New SqlParameter("@FontStyle", 0),
                                   New SqlParameter("@UseTF", True), New SqlParameter("@ShareTF", False)))
        Dim values As Object(,) = {{"FormKey", intFormKey}, {"ItemKey", 0}, {"CounselAnswerKey", 0}, {"PrintItemName", ""}, {"BackColor", -1},
                                   {"BorderColor", Drawing.Color.Black.ToArgb()}, {"FontName", "돋움"}, {"FontSize", intFontSize}, {"FontStyle", 0},
                                   {"TextColor", Drawing.Color.Black.ToArgb()}, {"TextVAlign", 2}, {"PaddingTF", False}, {"UseTF", True}}
        Dim params As New List(Of SqlParameter) From {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)}
        For Each pairs As Object(,) In {values, box}
            For i As Integer = 0 To pairs.GetLength(0) - 1
                params.Add(New SqlParameter("@" & pairs(i, 0).ToString(), pairs(i, 1)))
            Next
        Next
        DBCONN.fnGetExecProcScalar(0, "CS_FORM_ITEM_INSERT", params.ToArray())
        Return intFormKey
    End Function

    Private Shared Function fnRows(lv As ListView) As List(Of String)
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(li) String.Join("|", li.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    <Fact>
    Public Sub ProductsAndSalesImportedFromExcelShowInTheirLists()
        Session.SignIn()
        Dim strTag As String = "XL" & fnDigits()
        Dim strMember As String = "엑셀고객 " & strTag
        fnAddMember(strMember, "010" & fnDigits())
        Dim strProductFile As String = fnSheet({
            New String() {"상품분류", "상품명", "판매금액", "입고금액", "바코드", "상품설명"},
            New String() {"", "엑셀상품A " & strTag, "12,000", "8000", "8801234567890", "설명A"},
            New String() {"", "엑셀상품B " & strTag, "5000", "3000", "", ""},
            New String() {"", "", "1000", "", "", "이름 없는 줄"}})
        Dim strToday As String = Now.ToString("yyyy-MM-dd")
        Dim strSaleFile As String = fnSheet({
            New String() {"이름", "회원번호", "상품명", "옵션명", "수량", "할인금액", "미수금액", "납부금액", "납부방법", "카드사/은행", "담당자", "메모", "판매일자", "납부일자"},
            New String() {strMember, "", "엑셀상품A " & strTag, "", "2", "0", "0", "24000", "현금", "", "", "엑셀판매", strToday, strToday},
            New String() {"없는고객 " & strTag, "", "엑셀상품B " & strTag, "", "1", "0", "0", "5000", "현금", "", "", "", strToday, strToday}})
        Try
            Using dialogs As New Dialogs(DialogResult.Yes)
                ' Products, as the tools menu opens the window (mnuProductExcelAdd); the file as
                ' its picker hands it on. The row with no name is refused with its reason.
                Dim prod As New frmProductAddByExcel("")
                prod.Show()
                Dialogs.Pump(300)
                prod.sbLoadFile(strProductFile)
                Assert.True(prod.btnOk.Enabled)
                sbShot("excel-products")
                Dialogs.Click(prod.btnOk)
                Dialogs.Pump(300)
                Assert.Contains(dialogs.Seen, Function(s) s.Contains("2건의 상품 등록이 완료되었습니다. (실패: 1건"))
                prod.Dispose()

                ' Sales (mnuPaymentExcelAdd): the member's sale is registered, the one of an
                ' unknown member is not; the result window lists both.
                Dim pay As New frmPaymentAddByExcel("")
                pay.Show()
                Dialogs.Pump(300)
                pay.sbLoadFile(strSaleFile)
                Dialogs.Click(pay.btnOk)
                Dialogs.Pump(300)
                Assert.Equal(DialogResult.OK, pay.DialogResult)
                Dim result As New frmPaymentAddByExcelResult(pay.fnGetSuccessResult, pay.fnGetFailResult)
                result.Show()
                Dialogs.Pump(300)
                sbShot("excel-sales-result")
                Assert.Equal({"|" & strMember & "|엑셀상품A " & strTag & "|24000|현금|" & strToday}, fnRows(result.lvSuccess))
                Assert.Equal({"|없는고객 " & strTag & "|엑셀상품B " & strTag & "|5000|현금|" & strToday & "|회원 없음"}, fnRows(result.lvFail))
                result.Dispose()
                pay.Dispose()
            End Using

            ' The product list shows the two products with their prices.
            Dim host As New Form With {.Width = 1300, .Height = 800}
            Dim products As New ucProductList With {.Dock = DockStyle.Fill}
            host.Controls.Add(products)
            host.Show()
            sbWait(products.BackgroundWorker1)
            products.txtSearchKeyword.Text = strTag
            ' A search asked for while the list still loads is dropped by the list; ask again.
            Dim lines As List(Of String)
            Dim sw As Stopwatch = Stopwatch.StartNew()
            Do
                Dialogs.Click(products.btnKeywordSearch)
                sbWait(products.BackgroundWorker1)
                lines = fnRows(products.lvProduct)
            Loop While lines.Count < 2 AndAlso sw.ElapsedMilliseconds < 30000
            sbShot("excel-product-list")
            Assert.Equal(2, lines.Count)
            Assert.Contains(lines, Function(l) l.Contains("엑셀상품A " & strTag & "|") AndAlso l.Contains("|12,000|"))
            host.Dispose()

            ' The payment list shows the sale: its member, product and amount.
            Dim host2 As New Form With {.Width = 1300, .Height = 800}
            Dim payments As New ucPaymentList With {.Dock = DockStyle.Fill}
            host2.Controls.Add(payments)
            host2.Show()
            Dialogs.Pump(500)
            payments.TabControl1.SelectedTab = payments.tabPayment
            sbWait(payments.BackgroundWorker1)
            payments.txtPayKeyword.Text = strTag
            Dim rows As List(Of String)
            sw.Restart()
            Do
                Dialogs.Click(payments.btnPaymentRefresh)
                sbWait(payments.BackgroundWorker1)
                rows = fnRows(payments.lvPaymentPaymentList)
            Loop While rows.Count = 0 AndAlso sw.ElapsedMilliseconds < 30000
            sbShot("excel-payment-list")
            Dim sale As String = rows.Single()
            Assert.Contains("|" & strMember & "|", sale)
            Assert.Contains("엑셀상품A " & strTag, sale)
            Assert.Contains("24,000", sale)
            host2.Dispose()
        Finally
            IO.File.Delete(strProductFile)
            IO.File.Delete(strSaleFile)
        End Try
    End Sub
    <Fact>
    Public Sub KioskPaymentScreenShowsTheSaleAndCardIsDeclined()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strProduct As String = "키오스크상품 " & strTag
        Dim intMemberKey As Integer = fnAddMember("키오스크결제 " & strTag, "010" & fnDigits())
        Dim seen As New List(Of String)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)),
                   Sub()
                       Dim prod As New frmProductAdd(0)
                       prod.Show()
                       Dialogs.Pump(200)
                       prod.txtProductName.Text = strProduct
                       prod.txtProductPrice.SetMoneyValue = 3000
                       Dialogs.Click(prod.btnOk)
                       Dialogs.Pump(200)
                       prod.Dispose()
                   End Sub)

        ' As the tools menu opens it (mnuKioskPayment: the window's default instance, shown).
        Dim myForms As Object = GetType(frmKioskPayment).Assembly.GetType("RenriLia.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim kiosk As frmKioskPayment = DirectCast(myForms.GetType().GetProperty("frmKioskPayment").GetValue(myForms), frmKioskPayment)
        kiosk.Show()
        Dialogs.Pump(500)
        Assert.True(frmKioskPayment.fnValidKiosk())

        ' The member's sale window: the product picked shows on the kiosk as one line with its
        ' count and price.
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        sale.Show()
        Dialogs.Pump(300)
        sale.txtSearchKeyword.Text = strProduct
        Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverControl.RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
        Dialogs.Pump(200)
        Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strProduct).txtProductTitle)
        Dialogs.Pump(300)
        Dim line As ucKioskPayItem = kiosk.pnlProducts.Controls.OfType(Of ucKioskPayItem)().Single()
        Assert.Equal(strProduct, line.lblProductName.Text)
        Assert.Equal("1개", line.lblProductCount.Text)
        Assert.Equal("3,000원", line.lblProductPrice.Text)
        Assert.Equal("3,000", kiosk.txtPayPrice.Text)
        If Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("KIOSK_SHOTS")) Then
            kiosk.BringToFront()
            sbShot("kiosk-pay-order")
            sale.BringToFront()
        End If

        ' Paid by card: the shop's terminal (as sign-in sets it for a KSNET shop) declines; the
        ' sale window says so, no sale is made, and the kiosk keeps the order without its thanks.
        VARS_KSNET.VAR_KSNET_VALID_TF = True
        Try
            sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(frmMemberPaymentAddMethod), Sub(f)
                                                         Dim m As frmMemberPaymentAddMethod = DirectCast(f, frmMemberPaymentAddMethod)
                                                         Dialogs.Click(m.btnPayMethod2)
                                                         Dialogs.Click(m.btnOk)
                                                     End Sub}},
                       Sub()
                           Dialogs.Click(sale.btnOk)
                           Dialogs.Pump(800)
                       End Sub)
        Finally
            VARS_KSNET.VAR_KSNET_VALID_TF = False
        End Try
        sbShot("kiosk-pay-declined")
        Assert.True(seen.Any(Function(s) s.Contains("결제실패")), String.Join(vbLf, seen))
        Assert.DoesNotContain(seen, Function(s) s.Contains("상품 판매가 완료되었습니다"))
        Assert.False(kiosk.pnlMessage.Visible)
        Assert.Equal(strProduct, kiosk.pnlProducts.Controls.OfType(Of ucKioskPayItem)().Single().lblProductName.Text)
        sale.Dispose()
        kiosk.Close()
    End Sub
    <Fact>
    Public Sub MemberFormIsPrintedToAFileWithTheMembersName()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strMember As String = "서식고객 " & strTag
        Dim intMemberKey As Integer = fnAddMember(strMember, "010" & fnDigits())
        ' A member form as the form editor saves one: a bordered box that prints the member's name.
        Dim strForm As String = "회원 서식 " & strTag
        Dim intFormKey As Integer = fnAddFormWithBox(1, strForm, 210, 297, 12, {{"ItemType", 2}, {"MemberItemKey", 1}, {"ProductItemKey", 0}, {"LocationX", 20}, {"LocationY", 20},
                         {"BoxWidth", 80}, {"BoxHeight", 15}, {"BorderLeftTF", True}, {"BorderTopTF", True}, {"BorderRightTF", True},
                         {"BorderBottomTF", True}, {"BorderStyle", 2}, {"TextAlign", 1}})

        ' As the member window's form button opens it (fnMemberFormPrint), the form picked and
        ' sent on as an image file (the path of its text-message button).
        Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "kiosk-form-" & strTag & ".jpg")
        Try
            Using dialogs As New Dialogs()
                Dim frm As New frmMemberFormPrint(intMemberKey, 0, 0, 0)
                frm.BuyerFax = ""
                frm.BuyerFaxFileName = strFile
                frm.Show()
                Dialogs.Pump(300)
                Assert.Equal(strMember, frm.txtMemberName.Text)
                frm.lvForm.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = strForm).Selected = True
                sbShot("member-form")
                Dialogs.Click(frm.btnSmsSend)
                Dialogs.Pump(200)
                Assert.Equal(DialogResult.OK, frm.DialogResult)
                Assert.Equal(2, frm.fnGetResult())
                Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("frmError"))
                frm.Dispose()
            End Using

            ' The page: the box drawn where the form puts it (20 mm in, 80 x 15 mm), nothing
            ' elsewhere; what it prints is the member's name.
            Using page As New Drawing.Bitmap(strFile)
                If Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("KIOSK_SHOTS")) Then page.Save("/tmp/kiosk-member-form-page.png", Drawing.Imaging.ImageFormat.Png)
                Assert.True(fnInk(page, 0.09, 0.06, 0.48, 0.12) > 100)
                Assert.Equal(0, fnInk(page, 0.55, 0.2, 0.95, 0.95))
                ' Inside the box's borders: its text.
                Assert.True(fnInk(page, 0.1, 0.072, 0.47, 0.113) > 100)
            End Using
            ' That text is the box's member column, looked up in the member's data.
            Dim item As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_FORM_ITEM_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@FormKey", intFormKey)).Rows(0)
            Assert.Equal(strMember, (New PrintForm(intFormKey, intMemberKey)).fnGetMemberInfo(item("MemberColumn").ToString()))
        Finally
            IO.File.Delete(strFile)
        End Try
    End Sub
    <Fact>
    Public Sub KioskAsksWhichMembershipAndRefusesNone()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim intMemberKey As Integer = fnAddMember("회원권고객 " & strTag, "010" & fnDigits())
        ' Two memberships of the member, as the sale window records them: ten visits, and a month.
        Dim fnSell As Func(Of String, Integer, Integer, Integer) =
            Function(strName, intType, intCount) CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductKey", 0),
                                New SqlParameter("@ProductName", strName), New SqlParameter("@ProductType", intType), New SqlParameter("@PayCount", 1),
                                New SqlParameter("@RemainCount", intCount), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1))))
        fnSell("10회권 " & strTag, 2, 10)
        Dim intMonthKey As Integer = fnSell("1개월권 " & strTag, 1, 0)
        ' A retail sale of the member's is no membership to offer.
        fnSell("수건 " & strTag, 0, 0)

        ' As the kiosk opens it for a member with more than one membership.
        Using dialogs As New Dialogs()
            Dim pick As New frmKioskProductSelect(intMemberKey)
            pick.Show()
            Dialogs.Pump(300)
            Assert.Equal({"10회권 " & strTag & "|10회", "1개월권 " & strTag & "|"}, fnRows(pick.lvMember).Select(Function(r) r.Substring(0, r.LastIndexOf("|"c))).ToArray())
            Dialogs.Click(pick.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("회원권을 선택하여 주세요."))
            Assert.NotEqual(DialogResult.OK, pick.DialogResult)
            pick.lvMember.Items(1).Selected = True
            sbShot("kiosk-membership")
            Dialogs.Click(pick.btnOk)
            Assert.Equal(DialogResult.OK, pick.DialogResult)
            Assert.Equal(intMonthKey, pick.fnGetPaymentKey())
            pick.Dispose()
        End Using
    End Sub
    <Fact>
    Public Sub ProductFormDrawsTheProductsBarcode()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim intProductKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_PRODUCT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@ProductKey", 0), New SqlParameter("@ProductName", "바코드상품 " & strTag), New SqlParameter("@ProductPrice", 1000),
                                   New SqlParameter("@BarCode", "12" & strTag), New SqlParameter("@UseTF", True)))
        ' A label form as the form editor saves one: one box holding the product's barcode (item 9).
        Dim intFormKey As Integer = fnAddFormWithBox(2, "바코드 라벨 " & strTag, 60, 30, 10, {{"ItemType", 5}, {"MemberItemKey", 0}, {"ProductItemKey", 9}, {"LocationX", 10}, {"LocationY", 10},
                         {"BoxWidth", 40}, {"BoxHeight", 15}, {"BorderLeftTF", False}, {"BorderTopTF", False}, {"BorderRightTF", False},
                         {"BorderBottomTF", False}, {"BorderStyle", 1}, {"TextAlign", 2}})

        ' The page as the form is laid out for the product (the product form window's PrintForm),
        ' drawn to an image: the barcode's bars fill its box and nothing is outside it.
        Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "kiosk-barcode-" & strTag & ".jpg")
        Try
            Using New Dialogs()
                Dim prt As New PrintForm(intFormKey, 0, 0, 0, 0, intProductKey, 1)
                prt.sbPrintPageFax(strFile)
            End Using
            Using page As New Drawing.Bitmap(strFile)
                If Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("KIOSK_SHOTS")) Then page.Save("/tmp/kiosk-barcode-page.png", Drawing.Imaging.ImageFormat.Png)
                ' The box: 10 to 50 mm across, 10 to 25 mm down an A4 page.
                Dim intInk As Integer = fnInk(page, 10 / 210, 10 / 297, 50 / 210, 25 / 297)
                Dim intBox As Integer = CInt(page.Width * 40 / 210) * CInt(page.Height * 15 / 297)
                Assert.InRange(intInk, intBox \ 10, intBox * 3 \ 4)
                Assert.Equal(0, fnInk(page, 0.3, 0.1, 0.95, 0.95))
            End Using
        Finally
            IO.File.Delete(strFile)
        End Try
    End Sub

    ' A 13-digit retail barcode (an odd digit count, which the symbology's digit pairs
    ' don't take as it is) is drawn in its box too.
    <Fact>
    Public Sub ProductFormDrawsAThirteenDigitBarcode()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim intProductKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_PRODUCT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@ProductKey", 0), New SqlParameter("@ProductName", "소매상품 " & strTag), New SqlParameter("@ProductPrice", 1000),
                                   New SqlParameter("@BarCode", "880" & strTag & "12"), New SqlParameter("@UseTF", True)))
        Dim intFormKey As Integer = fnAddFormWithBox(2, "소매 바코드 라벨 " & strTag, 60, 30, 10, {{"ItemType", 5}, {"MemberItemKey", 0}, {"ProductItemKey", 9}, {"LocationX", 10}, {"LocationY", 10},
                         {"BoxWidth", 40}, {"BoxHeight", 15}, {"BorderLeftTF", False}, {"BorderTopTF", False}, {"BorderRightTF", False},
                         {"BorderBottomTF", False}, {"BorderStyle", 1}, {"TextAlign", 2}})
        Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "kiosk-barcode13-" & strTag & ".jpg")
        Try
            Using New Dialogs()
                Dim prt As New PrintForm(intFormKey, 0, 0, 0, 0, intProductKey, 1)
                prt.sbPrintPageFax(strFile)
            End Using
            Using page As New Drawing.Bitmap(strFile)
                Dim intInk As Integer = fnInk(page, 10 / 210, 10 / 297, 50 / 210, 25 / 297)
                Dim intBox As Integer = CInt(page.Width * 40 / 210) * CInt(page.Height * 15 / 297)
                Assert.InRange(intInk, intBox \ 10, intBox * 3 \ 4)
            End Using
        Finally
            IO.File.Delete(strFile)
        End Try
    End Sub

    <Fact>
    Public Sub DeferredSaleRoomTakesTheMembershipPickedOfTwo()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strMember As String = "시간권고객 " & strTag
        Dim intMemberKey As Integer = fnAddMember(strMember, "010" & fnDigits())
        Dim strRoom As String = "시간권룸 " & strTag
        DBCONN.fnGetExecProcScalar(0, "CS_USER_RESERVEROOM_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@ReserveRoomKey", 0), New SqlParameter("@ReserveRoomName", strRoom), New SqlParameter("@RoomPwd", ""))
        ' The member holds a ten-visit membership already (not one of time).
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductKey", 0),
                                   New SqlParameter("@ProductName", "10회권 " & strTag), New SqlParameter("@ProductType", 2), New SqlParameter("@PayCount", 1),
                                   New SqlParameter("@RemainCount", 10), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))

        ' Two time products, as the product window makes them: ten hours, and ninety minutes.
        Dim strHours As String = "10시간권 " & strTag
        Dim strMinutes As String = "90분권 " & strTag
        Dim seen As New List(Of String)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)),
                   Sub()
                       For Each p As Object() In {New Object() {strHours, 10, False}, New Object() {strMinutes, 90, True}}
                           Dim prod As New frmProductAdd(0)
                           prod.Show()
                           Dialogs.Pump(200)
                           prod.txtProductName.Text = CStr(p(0))
                           prod.txtProductPrice.SetMoneyValue = 5000
                           Dialogs.Click(prod.rdoProductType4)
                           prod.nudLimitTime.Value = CInt(p(1))
                           prod.chkLimitMinuteTF.Checked = CBool(p(2))
                           Dialogs.Click(prod.btnOk)
                           Dialogs.Pump(200)
                           prod.Dispose()
                       Next
                   End Sub)

        ' As the tools menu opens it (mnuInstallSalePay: frmInstallSalePay.Show()).
        Dim frm As New frmInstallSalePay()
        frm.Show()
        Dialogs.Pump(1500)
        Dim sale As ucInstallSalePay = frm.UcInstallSalePay1
        Dim room As ucRoomItem = sale.pnlSales.Controls.OfType(Of ucRoomItem)().Single(Function(r) r.strRoomName = strRoom)
        Dialogs.Click(room.txtRoomName)

        ' The member search as the room's start opens it: the member found by name and picked.
        Dim fnPickMember As Action(Of Form) = Sub(f)
                                                  Dim search As frmMemberSearch = DirectCast(f, frmMemberSearch)
                                                  search.txtKeyword.Text = strMember
                                                  Dialogs.Click(search.btnSearch)
                                                  search.lvMember.Items(0).Selected = True
                                                  Dialogs.Click(search.btnOk)
                                              End Sub
        ' The membership window as the member's membership button opens it: a product of time
        ' picked and paid in cash.
        Dim fnSellService As Func(Of String, Action(Of Form)) =
            Function(strProduct) Sub(f)
                                     Dim svc As frmMemberPaymentAddServiceNew = DirectCast(f, frmMemberPaymentAddServiceNew)
                                     svc.txtSearchKeyword.Text = strProduct
                                     Dialogs.Click(svc.pnlCategory.Controls.OfType(Of RiverControl.RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
                                     Dialogs.Click(svc.btnProductType3)
                                     Dialogs.Pump(200)
                                     Dialogs.Click(svc.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strProduct).txtProductTitle)
                                     Dialogs.Pump(200)
                                     sbShot("room-membership-sale")
                                     Dialogs.Click(svc.btnOk)
                                 End Sub

        ' Started for the member, who holds no membership of time: the room offers to register one;
        ' taken, the one sold is the room's at once (no choice to make).
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
                       {GetType(frmMemberSearch), fnPickMember},
                       {GetType(frmMemberPaymentAddServiceNew), fnSellService(strHours)}},
                   Sub()
                       Dialogs.Click(sale.btnStart)
                       Dialogs.Pump(800)
                   End Sub,
                   Function(s) If(s.Contains("회원권을 등록하시겠습니까?"), DialogResult.Yes, DialogResult.OK))
        Assert.True(seen.Any(Function(s) s.Contains("현재등록된 유효한 회원권이 없는 회원입니다.")), String.Join(vbLf, seen))
        Assert.DoesNotContain("frmInstallSaleProductSelect", seen)
        sbShot("room-one-membership")
        Assert.True(room.isStart)
        Assert.Equal(strHours, room.strProductName)
        Assert.Equal(strHours, room.txtProductName.Text)
        Assert.Equal(10, room.intRemainTime)
        Assert.False(room.blnLimitMinuteTF)
        Assert.EndsWith(" / 10시간", room.txtPeriodTime.Text)
        Dim intHoursKey As Integer = room.intPaymentKey

        ' A second membership of time, sold from the member's window.
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {{GetType(frmMemberPaymentAddServiceNew), fnSellService(strMinutes)}},
                   Sub() Assert.True(FUNC_MEMBER.fnMemberPaymentServiceAdd(frm, intMemberKey)))

        ' The member chosen again for the room: the window lists both and hands on the one picked.
        Dim rows As List(Of String) = Nothing
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
                       {GetType(frmMemberSearch), fnPickMember},
                       {GetType(frmInstallSaleProductSelect), Sub(f)
                                                                  Dim pick As frmInstallSaleProductSelect = DirectCast(f, frmInstallSaleProductSelect)
                                                                  rows = fnRows(pick.lvProduct)
                                                                  pick.lvProduct.Items(1).Selected = True
                                                                  sbShot("room-membership-pick")
                                                                  Dialogs.Click(pick.btnOk)
                                                              End Sub}},
                   Sub()
                       Dialogs.Click(sale.btnMemberSelect)
                       Dialogs.Pump(800)
                   End Sub)
        Assert.True(rows IsNot Nothing, String.Join(vbLf, seen))
        Assert.Equal({strHours & "|10", strMinutes & "|90"}, rows.Select(Function(r) r.Substring(0, r.LastIndexOf("|"c))).ToArray())
        sbShot("room-two-memberships")
        Assert.Equal(strMinutes, room.strProductName)
        Assert.Equal(strMinutes, room.txtProductName.Text)
        Assert.Equal(90, room.intRemainTime)
        Assert.True(room.blnLimitMinuteTF)
        Assert.EndsWith(" / 90분", room.txtPeriodTime.Text)
        Assert.NotEqual(intHoursKey, room.intPaymentKey)

        ' Two products for the room (상품 추가: the sale window, products picked and registered).
        Dim strShampoo As String = "샴푸 " & strTag
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)),
                   Sub()
                       For Each p As Object() In {New Object() {strShampoo, 10000}, New Object() {"린스 " & strTag, 5000}}
                           Dim prod As New frmProductAdd(0)
                           prod.Show()
                           Dialogs.Pump(200)
                           prod.txtProductName.Text = CStr(p(0))
                           prod.txtProductPrice.SetMoneyValue = CInt(p(1))
                           Dialogs.Click(prod.btnOk)
                           Dialogs.Pump(200)
                           prod.Dispose()
                       Next
                   End Sub)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
                       {GetType(frmMemberPaymentAddNew), Sub(f)
                                                             Dim pick As frmMemberPaymentAddNew = DirectCast(f, frmMemberPaymentAddNew)
                                                             pick.txtSearchKeyword.Text = strTag
                                                             Dialogs.Click(pick.pnlCategory.Controls.OfType(Of RiverControl.RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
                                                             Dialogs.Pump(200)
                                                             For Each strName As String In {strShampoo, "린스 " & strTag}
                                                                 Dialogs.Click(pick.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(i) i.txtProductTitle.Text = strName).txtProductTitle)
                                                             Next
                                                             Dialogs.Click(pick.btnOk)
                                                         End Sub}},
                   Sub()
                       Dialogs.Click(sale.btnProductAdd)
                       Dialogs.Pump(500)
                   End Sub)
        Assert.True(room.fnGetProduct().Count = 2, String.Join(vbLf, seen))

        ' Settled: the time is taken off the membership picked (its window shows it and its time,
        ' and offers the room's minutes, or an hour where none has yet passed), and the two are sold.
        Dim strDeduct As String = Nothing
        Dim intTaken As Integer = 0
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
                       {GetType(frmMemberPaymentAddNew), Sub(f) Dialogs.Click(DirectCast(f, frmMemberPaymentAddNew).btnOk)},
                       {GetType(frmMemberCouponUseAdd), Sub(f)
                                                            Dim use As frmMemberCouponUseAdd = DirectCast(f, frmMemberCouponUseAdd)
                                                            strDeduct = use.txtProductName.Text & "|" & use.txtProductUseInfo.Text
                                                            intTaken = CInt(use.nudMinusTime.Value)
                                                            sbShot("room-membership-deduct")
                                                            Dialogs.Click(use.btnOk)
                                                        End Sub}},
                   Sub()
                       Dialogs.Click(sale.btnPay)
                       Dialogs.Pump(800)
                   End Sub)
        Assert.Equal(strMinutes & "|1시간 30분 남음", strDeduct)
        Assert.Contains(seen, Function(s) s.Contains("쿠폰 차감이 완료되었습니다."))
        Assert.False(room.isStart)
        ' The settled use in the recent list: the sale under its title and sum, the membership, what
        ' its window took off, and what is left of it (whatever the minute: one may turn meanwhile).
        Dim strUse As String = Nothing
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dialogs.Pump(200)
            If Not sale.BackgroundWorker1.IsBusy Then strUse = fnRows(sale.lvPaymentInstallSale).FirstOrDefault(Function(r) r.Contains("|" & strRoom & "|"))
        Loop While strUse Is Nothing AndAlso sw.ElapsedMilliseconds < 30000
        sbShot("room-settled")
        Assert.Contains("|" & strShampoo & " 외 1건|15,000|" & strMinutes & "|" & intTaken & "분|" & (90 - intTaken) & "분|" & strRoom & "|", strUse)
        Assert.DoesNotContain(seen, Function(s) s.Contains("frmError"))
        frm.Close()
    End Sub
    <Fact>
    Public Sub RoomsMembershipChoiceRefusesNoneAndSpentOrLapsedOnes()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim intMemberKey As Integer = fnAddMember("시간권선택 " & strTag, "010" & fnDigits())
        ' Three memberships of time, as the membership window records them: one spent, one past its
        ' limit date, one of five hours.
        Dim fnSell As Func(Of String, Integer, Date, Integer) =
            Function(strName, intTime, dtmLimit) CInt(DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductKey", 0),
                                New SqlParameter("@ProductName", strName), New SqlParameter("@ProductType", 3), New SqlParameter("@PayCount", 1),
                                New SqlParameter("@RemainTime", intTime), New SqlParameter("@SellDate", Now.AddMonths(-2)), New SqlParameter("@LimitDate", dtmLimit)))
        fnSell("다쓴권 " & strTag, 0, Now.AddMonths(1))
        fnSell("지난권 " & strTag, 5, Now.AddDays(-1))
        Dim intKey As Integer = fnSell("5시간권 " & strTag, 5, Now.AddMonths(1))

        ' As the room opens it for a member with more than one: the spent and lapsed ones are grey.
        Using dialogs As New Dialogs()
            Dim pick As New frmInstallSaleProductSelect(intMemberKey)
            pick.Show()
            Dialogs.Pump(300)
            Assert.Equal({Drawing.Color.Silver, Drawing.Color.Silver, pick.lvProduct.ForeColor}, pick.lvProduct.Items.Cast(Of ListViewItem)().Select(Function(i) i.ForeColor).ToArray())
            Dialogs.Click(pick.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("회원권을 선택하여 주세요."))
            For i As Integer = 0 To 1
                dialogs.Seen.Clear()
                pick.lvProduct.Items(i).Selected = True
                Dialogs.Click(pick.btnOk)
                Dialogs.Pump(200)
                Assert.Contains(dialogs.Seen, Function(s) s.Contains("남은 시간이 없거나 유효기간이 지난 회원권입니다."))
                Assert.NotEqual(DialogResult.OK, pick.DialogResult)
            Next
            pick.lvProduct.Items(2).Selected = True
            Dialogs.Click(pick.btnOk)
            Assert.Equal(DialogResult.OK, pick.DialogResult)
            Assert.Equal(intKey, pick.intPaymentKey)
            Assert.Equal(5, pick.intRemainTime)
            pick.Dispose()
        End Using
    End Sub
    ' With the kiosk's PIN on (출입 설정), a member's number with a wrong PIN is refused as
    ' a number that matches no member; with the right one the kiosk asks which of the two visit
    ' passes, and shows the one chosen with a visit taken off (not the other).
    <Fact>
    Public Sub KioskRefusesAWrongPinAndShowsThePassChosen()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strDigits As String = fnDigits()
        Dim intMemberKey As Integer = fnAddMember("비번고객 " & strTag, "010" & strDigits, "1234")
        For Each pass In {New With {.Name = "10회권 " & strTag, .Count = 10}, New With {.Name = "5회권 " & strTag, .Count = 5}}
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PaymentKey", 0),
                                       New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductName", pass.Name), New SqlParameter("@ProductType", 2),
                                       New SqlParameter("@RemainCount", pass.Count), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))
        Next
        Dim fnSetPin As Action(Of Boolean) = Sub(blnOn)
                                                 Dim cfg As New frmConfigAttend()
                                                 cfg.Show()
                                                 Dialogs.Pump(500)
                                                 cfg.chkKeypadPwdTF.Checked = blnOn
                                                 cfg.chkCheckCovid19.Checked = False
                                                 cfg.chkCheckBodyTemp.Checked = False
                                                 Dialogs.Click(cfg.btnOk)
                                                 Dialogs.Pump(300)
                                                 cfg.Dispose()
                                             End Sub
        Using ans As New ReserveTests.Answers()
            fnSetPin(True)
            Try
                ans.Fill(GetType(frmKioskProductSelect)) = Sub(f)
                                                               Dim pick As frmKioskProductSelect = CType(f, frmKioskProductSelect)
                                                               pick.lvMember.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "10회권 " & strTag).Selected = True
                                                               Dialogs.Click(pick.btnOk)
                                                           End Sub
                Dim kiosk As New frmKiosk()
                kiosk.Show()
                Dialogs.Pump(800)
                sbKeyIn(kiosk, strDigits & "1111")
                Assert.Equal("일치하는 정보가 없습니다.", kiosk.txtMessage.Text)
                Assert.False(kiosk.pnlMemberInfo.Visible)
                sbKeyIn(kiosk, strDigits & "1234")
                Dialogs.Pump(500)
                Assert.True(kiosk.pnlMemberInfo.Visible)
                Assert.Equal("10회권 " & strTag, kiosk.txtProgramName.Text)
                Assert.StartsWith("잔여 9회", kiosk.txtProgramInfo.Text)
                kiosk.Close()
            Finally
                fnSetPin(False)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' 상품 → 재고 관리 → 출력 shows the stock list in a print preview whose print button
    ''' (the first of its tool bar) prints it: the printed page holds the product's name.
    ''' </summary>
    <Fact>
    Public Sub StockListPrintsFromItsPreview()
        Session.SignIn()
        Dim strProduct As String = "재고" & fnDigits()
        Using New Dialogs()
            Dim product As New frmProductAdd(0)
            product.Show()
            Dialogs.Pump(200)
            product.txtProductName.Text = strProduct
            Dialogs.Click(product.btnOk)
            Dialogs.Pump(200)
            product.Dispose()
        End Using
        Dim host As New Form With {.Size = New Drawing.Size(1300, 800)}
        Dim list As New ucProductList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        list.TabControl1.SelectedTab = list.tabProductStock
        sbWait(list.BackgroundWorker1)
        Dim seen As New List(Of String)
        Dim dtmPrint As Date = Now
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(PrintPreviewDialog), Sub(f)
                                              Dim bar As ToolBar = f.Controls.OfType(Of ToolBar)().Single()
                                              GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub}},
                   Sub() Dialogs.Click(list.btnProductStockPrint))
        Assert.Equal({"PrintPreviewDialog"}, seen)
        Assert.Contains(fnPrintedWords(dtmPrint, strProduct), Function(w) w.Key = strProduct)
        host.Dispose()
    End Sub

    ''' <summary>Presses 불러오기 and takes the sheet in its picker; the other windows are noted in seen and answered OK.</summary>
    Private Shared Sub sbPickSheet(frm As frmAgentAddByExcel, strFile As String, seen As List(Of String))
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' The picker opens in a folder of the sheet's own (Mono's picker was seen to close every window
        ' just after it was sent to the temp folder, with its thousands of entries),
        ' and takes the file by its name; it is closed if it never does, so the test fails, not hangs.
        frm.OpenFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(strFile)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)) From {
            {GetType(CommonDialog).GetNestedType("DialogForm", flags), Sub(f)
                                                                          Dim cboName = DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(frm.OpenFileDialog1), ComboBox)
                                                                          Dim btnOpen = DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(frm.OpenFileDialog1), Button)
                                                                          Dim sw As Stopwatch = Stopwatch.StartNew()
                                                                          Do
                                                                              Dialogs.Pump(200)
                                                                              cboName.Text = IO.Path.GetFileName(strFile)
                                                                              Dialogs.Click(btnOpen)
                                                                          Loop Until f.DialogResult = DialogResult.OK OrElse sw.ElapsedMilliseconds > 10000
                                                                          If f.DialogResult <> DialogResult.OK Then f.DialogResult = DialogResult.Cancel
                                                                      End Sub}},
                   Sub() Dialogs.Click(frm.btnLoad))
    End Sub

    ' 도구 → 거래처 엑셀 입력, 사업자번호 중복 제외 ticked: a row whose business number another
    ' 거래처 holds is counted 중복 and not stored.
    <Fact>
    Public Sub AgentExcelImportCountsARepeatedBusinessNumberAsDuplicate()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strFile As String = fnSheet({
            New String() {"거래처구분", "거래처", "전화번호", "팩스번호", "홈페이지", "은행", "계좌번호", "예금주", "이름", "휴대폰", "이메일", "상호", "대표자", "등록번호", "소재지", "업태", "종목", "메모"},
            New String() {"매입", "거래A " & strTag, "", "", "", "", "", "", "", "", "", "", "", "10" & strTag, "", "", "", ""},
            New String() {"매입", "거래B " & strTag, "", "", "", "", "", "", "", "", "", "", "", "10" & strTag, "", "", "", ""}})
        Dim frm As New frmAgentAddByExcel("")
        frm.Show()
        Dialogs.Pump(300)
        Dim seen As New List(Of String)
        sbPickSheet(frm, strFile, seen)
        Assert.True(frm.chkDupliCheckTF.Checked)
        sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)), Sub() Dialogs.Click(frm.btnOk), Function(x) DialogResult.Yes)
        Assert.Contains(seen, Function(x) x.Contains("1건의 거래처 등록이 완료되었습니다. (중복: 1건"))
        frm.Dispose()
        IO.File.Delete(strFile)
    End Sub

    ' 도구 → 거래처 엑셀 입력 with a sheet the header check refuses (거래처 read 업체명): 확인 stays
    ' greyed and the sheet's row is not stored.
    <Fact>
    Public Sub AgentExcelImportKeepsOkDisabledForARefusedSheet()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strFile As String = fnSheet({
            New String() {"거래처구분", "업체명", "전화번호", "팩스번호", "홈페이지", "은행", "계좌번호", "예금주", "이름", "휴대폰", "이메일", "상호", "대표자", "등록번호", "소재지", "업태", "종목", "메모"},
            New String() {"매입", "거부됨 " & strTag, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}})
        Dim frm As New frmAgentAddByExcel("")
        frm.Show()
        Dialogs.Pump(300)
        Dim seen As New List(Of String)
        sbPickSheet(frm, strFile, seen)
        Assert.Contains(seen, Function(x) x.Contains("입력 가능한 지정된 엑셀 파일이 아닙니다"))
        If frm.btnOk.Enabled Then sbAnswerBy(seen, New Dictionary(Of Type, Action(Of Form)), Sub() Dialogs.Click(frm.btnOk), Function(x) DialogResult.Yes)
        Assert.Empty(DBCONN.fnGetExecProcSelect(0, "CS_USER_AGENT_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@SearchKeyword", strTag)).Rows)
        Assert.False(frm.btnOk.Enabled)
        frm.Dispose()
        IO.File.Delete(strFile)
    End Sub
    ' 도구 → 키오스크 판매 정보 open beside a sale: when the sale window closes, the kiosk greets
    ' the next customer with no product line left from the last order.
    <Fact>
    Public Sub KioskPaymentScreenDropsTheOrderWhenTheSaleWindowCloses()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strProduct As String = "키오스크비움 " & strTag
        Dim intMemberKey As Integer = fnAddMember("키오스크비움 " & strTag, "010" & fnDigits())
        sbAnswerBy(New List(Of String), New Dictionary(Of Type, Action(Of Form)),
                   Sub()
                       Dim prod As New frmProductAdd(0)
                       prod.Show()
                       Dialogs.Pump(200)
                       prod.txtProductName.Text = strProduct
                       prod.txtProductPrice.SetMoneyValue = 2000
                       Dialogs.Click(prod.btnOk)
                       Dialogs.Pump(200)
                       prod.Dispose()
                   End Sub)
        Dim myForms As Object = GetType(frmKioskPayment).Assembly.GetType("RenriLia.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim kiosk As frmKioskPayment = DirectCast(myForms.GetType().GetProperty("frmKioskPayment").GetValue(myForms), frmKioskPayment)
        kiosk.Show()
        Dialogs.Pump(500)
        Dim sale As New frmMemberPaymentAddNew(intMemberKey, 0, 0, 0, 0)
        sale.Show()
        Dialogs.Pump(300)
        sale.txtSearchKeyword.Text = strProduct
        Dialogs.Click(sale.pnlCategory.Controls.OfType(Of RiverControl.RiverButton)().Single(Function(b) CInt(b.Tag) = -1))
        Dialogs.Pump(200)
        Dialogs.Click(sale.pnlMenu.Controls.OfType(Of ucProductItem)().Single(Function(p) p.txtProductTitle.Text = strProduct).txtProductTitle)
        Dialogs.Pump(300)
        Assert.Single(kiosk.pnlProducts.Controls.OfType(Of ucKioskPayItem)())
        sale.Close()
        Dialogs.Pump(300)
        Assert.Equal("안녕하세요!", kiosk.txtMemberName.Text)
        Assert.Empty(kiosk.pnlProducts.Controls.OfType(Of ucKioskPayItem)())
        sale.Dispose()
        kiosk.Close()
    End Sub
    <Fact>
    Public Sub KioskPaymentScreenGreetsANonMemberByTheNonMembersName()
        Session.SignIn()
        Dim myForms As Object = GetType(frmKioskPayment).Assembly.GetType("RenriLia.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim kiosk As frmKioskPayment = DirectCast(myForms.GetType().GetProperty("frmKioskPayment").GetValue(myForms), frmKioskPayment)
        kiosk.Show()
        Dialogs.Pump(500)
        ' 비회원 → 판매 등록 (mnuNonPaymentAdd: member key -1).
        Dim sale As New frmMemberPaymentAddNew(-1, 0, 0, 0, -1)
        sale.Show()
        Dialogs.Pump(300)
        Assert.Equal(VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER & "님", kiosk.txtMemberName.Text)
        sale.Close()
        Dialogs.Pump(300)
        sale.Dispose()
        kiosk.Close()
    End Sub
    <Fact>
    Public Sub KiosksShowNoNoticeWhereNoneWasSaved()
        Session.SignIn()
        ' 도구 → 키오스크 출석 체크 and 키오스크 판매 정보, before (or without) a notice was saved.
        Dim kiosk As New frmKiosk()
        kiosk.Show()
        Dialogs.Pump(500)
        Assert.False(kiosk.pnlOneLineNotice.Visible, kiosk.txtOneLineNotice.Text)
        kiosk.Close()
        Dim myForms As Object = GetType(frmKioskPayment).Assembly.GetType("RenriLia.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim pay As frmKioskPayment = DirectCast(myForms.GetType().GetProperty("frmKioskPayment").GetValue(myForms), frmKioskPayment)
        pay.Show()
        Dialogs.Pump(500)
        Assert.False(pay.pnlOneLineNotice.Visible, pay.txtOneLineNotice.Text)
        pay.Close()
    End Sub
    <Fact>
    Public Sub KioskChecksInByTheCardNumbersLastFourDigits()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strCard As String = fnDigits()
        Dim intMemberKey As Integer = fnAddMember("카드고객 " & strTag, "010" & fnDigits())
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_CARD_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey),
                                   New SqlParameter("@CardNumber", strCard), New SqlParameter("@KioskPwd", ""))
        DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PaymentKey", 0),
                                   New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductName", "카드권 " & strTag), New SqlParameter("@ProductType", 2),
                                   New SqlParameter("@RemainCount", 5), New SqlParameter("@SellDate", Now), New SqlParameter("@LimitDate", Now.AddMonths(1)))
        ' 설정 → 출입 설정: 키오스크 인증 "카드번호 4자리" (code 4).
        Dim fnSetAuth As Action(Of Integer) = Sub(intAuth)
                                                  Dim cfg As New frmConfigAttend()
                                                  cfg.Show()
                                                  Dialogs.Pump(500)
                                                  cfg.cboKeypadAuthType.fnSetKey("") = intAuth
                                                  cfg.chkKeypadPwdTF.Checked = False
                                                  cfg.chkCheckCovid19.Checked = False
                                                  cfg.chkCheckBodyTemp.Checked = False
                                                  Dialogs.Click(cfg.btnOk)
                                                  Dialogs.Pump(300)
                                                  cfg.Dispose()
                                              End Sub
        Using New ReserveTests.Answers()
            fnSetAuth(4)
            Try
                Dim kiosk As New frmKiosk()
                kiosk.Show()
                Dialogs.Pump(800)
                sbKeyIn(kiosk, strCard.Substring(4))
                Dialogs.Pump(500)
                Assert.True(kiosk.pnlMemberInfo.Visible, kiosk.txtMessage.Text)
                Assert.Equal("카드권 " & strTag, kiosk.txtProgramName.Text)
                kiosk.Close()
            Finally
                fnSetAuth(1)
            End Try
        End Using
    End Sub
    ' 출입 설정 인증 방법 카드번호 4자리: where two members' cards end in the typed digits, the kiosk's
    ' member choice lists these two alone.
    <Fact>
    Public Sub KioskCardCheckInOffersOnlyTheMembersOfTheTypedDigits()
        Session.SignIn()
        Dim strTag As String = fnDigits()
        Dim strLast As String = fnDigits().Substring(4)
        For Each strFirst As String In {"1111", "2222"}
            DBCONN.fnGetExecProcScalar(0, "CS_MEMBER_CARD_INSERT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@KioskPwd", ""),
                                       New SqlParameter("@MemberKey", fnAddMember("카드쌍 " & strFirst & strTag, "010" & fnDigits())), New SqlParameter("@CardNumber", strFirst & strLast))
        Next
        fnAddMember("카드외 " & strTag, "010" & fnDigits())
        Dim fnSetAuth As Action(Of Integer) = Sub(intAuth)
                                                  Dim cfg As New frmConfigAttend()
                                                  cfg.Show()
                                                  Dialogs.Pump(500)
                                                  cfg.cboKeypadAuthType.fnSetKey("") = intAuth
                                                  cfg.chkKeypadPwdTF.Checked = False
                                                  cfg.chkCheckCovid19.Checked = False
                                                  cfg.chkCheckBodyTemp.Checked = False
                                                  Dialogs.Click(cfg.btnOk)
                                                  Dialogs.Pump(300)
                                                  cfg.Dispose()
                                              End Sub
        Dim names As New List(Of String)
        Using ans As New ReserveTests.Answers()
            fnSetAuth(4)
            Try
                ans.Fill(GetType(frmKioskMemberSelect)) = Sub(f)
                                                              names.AddRange(CType(f, frmKioskMemberSelect).lvMember.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
                                                              f.DialogResult = DialogResult.Cancel
                                                          End Sub
                Dim kiosk As New frmKiosk()
                kiosk.Show()
                Dialogs.Pump(800)
                sbKeyIn(kiosk, strLast)
                Dialogs.Pump(500)
                kiosk.Close()
            Finally
                fnSetAuth(1)
            End Try
        End Using
        Assert.Equal({"카드쌍 1111" & strTag, "카드쌍 2222" & strTag}, names.OrderBy(Function(s) s).ToArray())
    End Sub
    ' A fresh account (no kiosk settings saved): 키오스크 출석 체크 shows no PIN box, as its setting is off.
    <Fact>
    Public Sub KioskShowsNoPinBoxWhereNoSettingsWereSaved()
        Session.SignIn()
        Dim kiosk As New frmKiosk()
        kiosk.Show()
        Dialogs.Pump(500)
        Assert.False(kiosk.pnlMemberPwd.Visible)
        kiosk.Close()
    End Sub
End Class
