' Settings: the settings windows read the account's settings from the server stand-in
' and write them back, and the program follows them.
<Collection("Program")>
Public Class SettingsTests
    Private ReadOnly fixture As ServerFixture

    Public Sub New(fixture As ServerFixture)
        Me.fixture = fixture
    End Sub

    ' Runs act while the modal windows it opens are answered as a user would: for a window that
    ' fill answers with a step, the step runs (it fills the window and clicks its button; later
    ' windows are answered meanwhile); each other one (a message) is noted in seen and closed with OK.
    Private Shared Sub sbAnswering(seen As List(Of String), fill As Func(Of Form, Action), act As Action)
        Dim handled As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       handled.RemoveWhere(Function(f) Not f.Visible)
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not (f.Modal AndAlso f.Visible) OrElse handled.Contains(f) Then Continue For
                                           handled.Add(f)
                                           Dim filling As Action = fill(f)
                                           If filling IsNot Nothing Then f.BeginInvoke(filling) : Continue For
                                           seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                           f.DialogResult = DialogResult.OK
                                       Next
                                   End Sub
            timer.Start()
            act()
            Dialogs.Pump(300)
        End Using
    End Sub

    Private Shared Sub sbSelect(lv As ListView, strTag As String)
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Tag.ToString() = strTag).Selected = True
        Dialogs.Pump(200)
    End Sub

    Private Shared Function fnTexts(lv As ListView) As List(Of String)
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToList()
    End Function

    Private Shared Function fnTexts(cbo As ComboBox) As List(Of String)
        Return cbo.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()
    End Function

    <Fact>
    Public Sub SettingsAreKeptAndFollowed()
        Session.SignIn()
        Dim strTag As String = "ST" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim seen As New List(Of String)

        ' Basic settings: a member group and a tag added through their add windows.
        Dim basic As New frmConfigBasic()
        basic.Show()
        Dialogs.Pump(300)
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigGroupAdd, Sub()
                                                                           DirectCast(f, frmConfigGroupAdd).txtGroupName.Text = strTag & " 그룹"
                                                                           Dialogs.Click(DirectCast(f, frmConfigGroupAdd).btnOk)
                                                                       End Sub, Nothing), Sub() Dialogs.Click(basic.btnGroupAdd))
        sbSelect(basic.lvConfig, "T")
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigTagAdd, Sub()
                                                                         DirectCast(f, frmConfigTagAdd).txtTagName.Text = strTag & " 태그"
                                                                         Dialogs.Click(DirectCast(f, frmConfigTagAdd).btnOk)
                                                                     End Sub, Nothing), Sub() Dialogs.Click(basic.btnTagAdd))
        basic.Close()
        Assert.Contains(seen, Function(s) s.Contains("새로운 그룹이 등록되었습니다"))
        Assert.Contains(seen, Function(s) s.Contains("새로운 태그가 등록되었습니다"))

        ' Closed and reopened: both kept.
        basic = New frmConfigBasic()
        basic.Show()
        Dialogs.Pump(300)
        Assert.Contains(strTag & " 그룹", fnTexts(basic.lvGroup))
        sbSelect(basic.lvConfig, "T")
        Assert.Contains(strTag & " 태그", fnTexts(basic.lvTag))
        basic.Close()

        ' The member screens offer them: the add window's group, the member list's tag.
        Dim add As New frmMemberAddNew()
        add.Show()
        Dialogs.Pump(300)
        Assert.Contains(strTag & " 그룹", fnTexts(add.cboMemberGroup))
        add.Dispose()
        Dim host As New Form With {.Width = 1300, .Height = 800}
        Dim list As New ucMemberList With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dialogs.Pump(500)
        Assert.Contains(strTag & " 태그", fnTexts(list.cboMemberTagAll))
        host.Dispose()

        ' System settings: the first extra item's name, saved, kept on reopening and followed.
        Dim sys As New frmConfigSystem()
        sys.Show()
        Dialogs.Pump(300)
        sys.txtEtc1Name.Text = strTag & " 항목"
        sbAnswering(seen, Function(f) Nothing, Sub() Dialogs.Click(sys.btnOk))
        sys.Dispose()
        Assert.Contains(seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
        Assert.Equal(strTag & " 항목", VARS_CUSTOMNAME.CUSTOM_NAME_ETC1)
        sys = New frmConfigSystem()
        sys.Show()
        Dialogs.Pump(300)
        Assert.Equal(strTag & " 항목", sys.txtEtc1Name.Text)
        sys.Dispose()

        ' Shop name: two shops added and one renamed in My Page, opened from the main window's top
        ' bar; the main window's shop selector lists the new name.
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        Dim strRenamed As String = strTag & " 본점"
        Dim intShops As Integer = 0
        sbAnswering(seen, Function(f) As Action
                              If TypeOf f Is frmConfigShopInfo Then
                                  Dim shop = DirectCast(f, frmConfigShopInfo)
                                  Return Sub()
                                             intShops += 1
                                             shop.txtShopName.Text = If(shop.intShopKey = 0, strTag & " 매장" & intShops, strRenamed)
                                             Dialogs.Click(shop.btnOk)
                                         End Sub
                              ElseIf TypeOf f Is frmConfigMyPage Then
                                  Dim page = DirectCast(f, frmConfigMyPage)
                                  Return Sub()
                                             sbSelect(page.lvConfig, "J")
                                             Dialogs.Click(page.btnShopAdd)
                                             Dialogs.Click(page.btnShopAdd)
                                             page.lvShop.Items.Cast(Of ListViewItem)().First(Function(i) i.Text.StartsWith(strTag)).Selected = True
                                             Dialogs.Click(page.btnShopModify)
                                             page.DialogResult = DialogResult.Cancel
                                         End Sub
                              End If
                              Return Nothing
                          End Function, Sub() Dialogs.Click(main.UcMainTopNew1.lblMyPage))
        Assert.Contains(seen, Function(s) s.Contains("새로운 매장이 등록되었습니다"))
        Assert.Contains(seen, Function(s) s.Contains("매장 정보가 변경되었습니다"))
        Assert.True(main.sslShopKey.Visible)
        Assert.Contains(strRenamed, main.sslShopKey.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        main.Dispose()
    End Sub

    ' The settings windows refuse what they lack with their own messages and save nothing: empty
    ' group, tag and shop names, the home page option without an address or without its duplicate
    ' check, a wrong password. The home page address, once checked and saved, is kept and locked.
    <Fact>
    Public Sub SettingsWindowsRefuseWhatTheyLack()
        Session.SignIn()
        Dim strUrl As String = "st" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using dialogs As New Dialogs()
            Dim group As New frmConfigGroupAdd()
            Dim tag As New frmConfigTagAdd()
            Dim shop As New frmConfigShopInfo()
            Dim pwd As New frmUserPwdConfirm()
            For Each f As Form In {group, tag, shop, pwd}
                f.Show()
                Dialogs.Pump(200)
            Next
            pwd.txtOldPwd.Text = "wrong-" & ServerFixture.UserPwd
            For Each btn As Control In {group.btnOk, tag.btnOk, shop.btnOk, pwd.btnOk}
                Dialogs.Click(btn)
                Dialogs.Pump(200)
            Next
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("그룹명을 입력하여 주세요"))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("태그명을 입력하여 주세요"))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("매장명을 입력하여 주세요"))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("비밀번호를 확인하여 주세요"))
            For Each f As Form In {group, tag, shop, pwd}
                Assert.Equal(DialogResult.None, f.DialogResult)
                f.Dispose()
            Next

            ' The home page option: refused without an address, then without the duplicate check.
            Dim sys As New frmConfigSystem()
            sys.Show()
            Dialogs.Pump(300)
            sys.chkVitaHomeTF.Checked = True
            sys.txtOutReserveUrl.Text = ""
            Dialogs.Click(sys.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("비타홈 주소를 입력하여 주세요"))
            sys.txtOutReserveUrl.Text = strUrl
            Dialogs.Click(sys.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("중복 여부를 확인하여 주세요"))
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
            Dialogs.Click(sys.btnOutReserveUrlDupliCheck)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("사용하셔도 좋습니다"))
            Dialogs.Click(sys.btnOk)
            Dialogs.Pump(200)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
            sys.Dispose()
        End Using

        ' Reopened: the address is the one saved, and locked.
        Dim again As New frmConfigSystem()
        again.Show()
        Dialogs.Pump(300)
        Assert.True(again.chkVitaHomeTF.Checked)
        Assert.Equal(strUrl, again.txtOutReserveUrl.Text)
        Assert.False(again.txtOutReserveUrl.Enabled)
        again.Dispose()
    End Sub

    ' What the other settings windows save comes back on reopening: the service settings (the
    ' unregistered-number message, the ERP account, the mail password), a group's marketing
    ' message (picked and removed again), a bank chosen from the
    ' service's list in the basic settings, a label removed from the receipt settings stays gone, a
    ' shared form taken in, and the agreements.
    <Fact>
    Public Sub OtherSettingsAreKept()
        Session.SignIn()
        Dim strTag As String = "SK" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim seen As New List(Of String)
        Dim svc As New frmConfigService("")
        svc.Show()
        Dialogs.Pump(500)
        svc.txtUnRegSmsMessage.Text = strTag & " 부재중"
        svc.txtEmailId.Text = strTag & "@shop.test"
        svc.txtEmailPwd.Text = strTag & "pw"
        sbAnswering(seen, Function(f) Nothing, Sub() Dialogs.Click(svc.btnOk))
        svc.Dispose()
        Assert.Contains(seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
        svc = New frmConfigService("")
        svc.Show()
        Dialogs.Pump(500)
        ' A stored mail password doesn't stop the window reading the settings after it.
        Assert.Equal({strTag & " 부재중", strTag & "@shop.test"}, {svc.txtUnRegSmsMessage.Text, svc.txtEmailId.Text})
        svc.Dispose()

        ' A group's marketing message, added from the group window, can be picked and removed.
        Dim group As New frmConfigGroupAdd()
        group.Show()
        Dialogs.Pump(300)
        group.txtGroupName.Text = strTag & " 마케팅"
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigGroupMarketingSmsAdd, Sub()
                                                                                       Dim sms = DirectCast(f, frmConfigGroupMarketingSmsAdd)
                                                                                       sms.chkUseTF.Checked = False
                                                                                       Dialogs.Click(sms.btnOk)
                                                                                   End Sub, Nothing), Sub() Dialogs.Click(group.btnMarketingSmsAdd))
        group.lvMarketingSms.Items(0).Selected = True
        Dialogs.Pump(200)
        Using dialogs As New Dialogs()
            Dialogs.Click(group.btnMarketingSmsRemove)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("마케팅 문자가 삭제되었습니다"))
        End Using
        Assert.Empty(group.lvMarketingSms.Items)
        group.Dispose()

        Dim basic As New frmConfigBasic()
        basic.Show()
        Dialogs.Pump(300)
        sbSelect(basic.lvConfig, "A")
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigBankAdd, Sub()
                                                                          Dim bank = DirectCast(f, frmConfigBankAdd)
                                                                          bank.cboBankSmsKey.SelectedIndex = 1
                                                                          bank.txtBankName.Text = strTag & " 통장"
                                                                          Dialogs.Click(bank.btnOk)
                                                                      End Sub, Nothing), Sub() Dialogs.Click(basic.btnBankAdd))
        Dim row As ListViewItem = basic.lvBank.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = strTag & " 통장")
        Assert.Equal("은행 1", row.SubItems(1).Text)
        ' A card is offered in the card lists, the bank in the bank lists, each apart.
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigBankAdd, Sub()
                                                                          Dim card = DirectCast(f, frmConfigBankAdd)
                                                                          card.cboBankSmsKey.SelectedIndex = 1
                                                                          card.txtBankName.Text = strTag & " 카드"
                                                                          card.rdoBankCredit.Checked = False
                                                                          Dialogs.Click(card.btnOk)
                                                                      End Sub, Nothing), Sub() Dialogs.Click(basic.btnBankAdd))
        Dim cboBanks As New ComboBox(), cboCards As New ComboBox()
        FUNC_COMBO.fnSetAutoComboBank(cboBanks, "은행 선택")
        FUNC_COMBO.fnSetAutoComboCredit(cboCards, "카드 선택")
        Assert.Equal({strTag & " 통장"}, fnTexts(cboBanks).Where(Function(t) t.StartsWith(strTag)).ToArray())
        Assert.Equal({strTag & " 카드"}, fnTexts(cboCards).Where(Function(t) t.StartsWith(strTag)).ToArray())
        basic.Dispose()

        Dim receipt As New frmConfigReceipt()
        receipt.Show()
        Dialogs.Pump(500)
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigFormAdd, Sub()
                                                                          Dim label = DirectCast(f, frmConfigFormAdd)
                                                                          label.txtFormName.Text = strTag & " 라벨"
                                                                          label.txtFormWidth.Text = "50"
                                                                          label.txtFormHeight.Text = "30"
                                                                          Dialogs.Click(label.btnOk)
                                                                      End Sub, Nothing), Sub() Dialogs.Click(receipt.btnLabelAdd))
        Assert.Contains(strTag & " 라벨", fnTexts(receipt.lvLabel))
        sbSelect(receipt.lvConfig, "G")
        receipt.lvLabel.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = strTag & " 라벨").Selected = True
        Dialogs.Pump(200)
        Using dialogs As New Dialogs()
            Dialogs.Click(receipt.btnLabelRemove)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("선택한 라벨이 삭제되었습니다"))
        End Using
        receipt.Dispose()
        receipt = New frmConfigReceipt()
        receipt.Show()
        Dialogs.Pump(500)
        Assert.DoesNotContain(strTag & " 라벨", fnTexts(receipt.lvLabel))

        ' A form marked shared is offered in the shared forms and taken in as a form of one's own.
        sbSelect(receipt.lvConfig, "B")
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigFormAdd, Sub()
                                                                          Dim form = DirectCast(f, frmConfigFormAdd)
                                                                          form.txtFormName.Text = strTag & " 공유폼"
                                                                          form.chkShareTF.Checked = True
                                                                          Dialogs.Click(form.btnOk)
                                                                      End Sub, Nothing), Sub() Dialogs.Click(receipt.btnFormAdd))
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigFormAddShare, Sub()
                                                                               Dim share = DirectCast(f, frmConfigFormAddShare)
                                                                               share.lvForm.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = strTag & " 공유폼").Selected = True
                                                                               Dialogs.Pump(200)
                                                                               Dialogs.Click(share.btnLoadBackground)
                                                                           End Sub, Nothing), Sub() Dialogs.Click(receipt.btnFormAddShare))
        Assert.Equal(2, fnTexts(receipt.lvForm).Where(Function(t) t = strTag & " 공유폼").Count())
        receipt.Dispose()

        ' The agreements, saved twice (the second save changes the first), read back as saved.
        For Each strText As String In {strTag & " 약관", strTag & " 새 약관"}
            Dim agree As New frmConfigAgreement()
            agree.Show()
            Dialogs.Pump(300)
            agree.chkUseDefaultTF.Checked = False
            agree.txtAgreement.Text = strText
            agree.txtExtraAgreeTitle.Text = strText & " 동의"
            seen.Clear()
            sbAnswering(seen, Function(f) Nothing, Sub() Dialogs.Click(agree.btnOk))
            Assert.Contains(seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
            agree.Dispose()
        Next
        Dim again As New frmConfigAgreement()
        again.Show()
        Dialogs.Pump(300)
        Assert.False(again.chkUseDefaultTF.Checked)
        Assert.Equal({strTag & " 새 약관", strTag & " 새 약관 동의"}, {again.txtAgreement.Text, again.txtExtraAgreeTitle.Text})
        again.Dispose()
    End Sub

    ' The top bar's 설정 menu opens each settings window, those that no other line opens
    ' among them, without an error. 매장 정보 변경 opens on the shop that the first-run
    ' wizard named; the two windows with no code of their own are off the menu.
    <Fact>
    Public Sub TopBarSettingsMenuOpensEachSettingsWindow()
        Session.SignIn()
        Dim strLog As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RiverControl", "ErrorReport.log")
        Dim lngReports As Long = If(IO.File.Exists(strLog), New IO.FileInfo(strLog).Length, 0)
        Dim strShop As String = "SH" & Guid.NewGuid().ToString("N").Substring(0, 6) & " 공방"
        Dim strRead As String = Nothing
        Dim seen As New List(Of String)
        Dim greeting As New frmNewUserGreeting()
        greeting.Show()
        Dim saved As New List(Of String)
        sbAnswering(saved, Function(f) If(TypeOf f Is frmConfigShopInfo, Sub()
                                                                            DirectCast(f, frmConfigShopInfo).txtShopName.Text = strShop
                                                                            Dialogs.Click(DirectCast(f, frmConfigShopInfo).btnOk)
                                                                        End Sub, Nothing), Sub() Dialogs.Click(greeting.btnStep1))
        greeting.Dispose()
        Assert.Contains(saved, Function(s) s.Contains("매장 정보가 변경되었습니다"))
        Dim main As New frmMainMdi5()
        Using New Dialogs()
            main.Show()
            Dialogs.Pump(1500)
        End Using
        For Each item As ToolStripItem In main.UcMainTopNew1.cmsConfig.Items.Cast(Of ToolStripItem)().ToList()
            Dialogs.Click(main.UcMainTopNew1.lblConfig)
            Dialogs.Pump(100)
            Assert.True(main.UcMainTopNew1.cmsConfig.Visible)
            ' A click on an entry reaches the menu as its ItemClicked (PerformClick raises only the entry's Click).
            sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigShopInfo, Sub()
                                                                                strRead = DirectCast(f, frmConfigShopInfo).txtShopName.Text
                                                                                f.DialogResult = DialogResult.Cancel
                                                                            End Sub, Nothing),
                        Sub() GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.UcMainTopNew1.cmsConfig, {New ToolStripItemClickedEventArgs(item)}))
        Next
        Assert.Equal(strShop, strRead)
        For Each t As Type In {GetType(frmConfigCompanyInfo), GetType(frmConfigBasic), GetType(frmConfigSystem),
                               GetType(frmConfigMessage), GetType(frmConfigService), GetType(frmConfigReserve), GetType(frmConfigAttend),
                               GetType(frmConfigCounsel), GetType(frmConfigReceipt), GetType(frmConfigStaff), GetType(frmConfigAgreement),
                               GetType(frmConfigBizTemplate)}
            Assert.Contains(seen, Function(s) s.StartsWith(t.Name & ":"))
        Next
        Assert.DoesNotContain(seen, Function(s) s.StartsWith("frmBankingConfig:") OrElse s.StartsWith("frmConfigPlanCalendar:"))
        Assert.DoesNotContain(seen, Function(s) s.StartsWith("frmMessageBox"))
        Assert.Equal(0, If(IO.File.Exists(strLog), New IO.FileInfo(strLog).Length, 0) - lngReports)
        main.Dispose()
    End Sub

    ' The shop's closures list those that meet the year asked (one running over the new
    ' year included), not a closure of another year.
    <Fact>
    Public Sub ClosuresListedForTheYearAsked()
        Session.SignIn()
        Dim strTag As String = "HL" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim seen As New List(Of String)
        Dim list As New frmHolidayList()
        list.Show()
        Dialogs.Pump(300)
        For Each closure In {(" 올해", Today, Today), (" 작년", Today.AddYears(-1), Today.AddYears(-1)),
                             (" 연말연시", New Date(Today.Year - 1, 12, 30), New Date(Today.Year, 1, 2))}
            sbAnswering(seen, Function(f) If(TypeOf f Is frmHolidayAdd, Sub()
                                                                           Dim add = DirectCast(f, frmHolidayAdd)
                                                                           add.txtHoliName.Text = strTag & closure.Item1
                                                                           add.rsHoliDiv.Checked = False
                                                                           add.dtpHoliDate.Value = closure.Item2
                                                                           add.dtpHoliEndDate.Value = closure.Item3
                                                                           Dialogs.Click(add.btnOk)
                                                                       End Sub, Nothing), Sub() Dialogs.Click(list.btnHoliAdd))
        Next
        Assert.Equal(3, seen.Where(Function(s) s.Contains("휴무일이 등록되었습니다")).Count())
        list.Dispose()
        list = New frmHolidayList()
        list.Show()
        Dialogs.Pump(300)
        Assert.Equal({strTag & " 올해", strTag & " 연말연시"}, fnTexts(list.lvHoliday).Where(Function(t) t.StartsWith(strTag)).OrderBy(Function(t) t.Length).ToArray())
        list.Dispose()
    End Sub

    ' The card terminal's barcode kind is saved from its own switch, not from the
    ' e-receipt's, and reads back as saved.
    <Fact>
    Public Sub TerminalBarcodeKindIsSavedFromItsOwnSwitch()
        Session.SignIn()
        DBCONN.fnGetExecProcScalar(0, "CS_USER_KSCAT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@KsPrintBarCodeTF", True), New SqlClient.SqlParameter("@KsPrintBarCodeType", 1))
        Dim seen As New List(Of String)
        Dim receipt As New frmConfigReceipt()
        receipt.Show()
        Dialogs.Pump(500)
        receipt.rseReceiptBarCodeType.Checked = True
        receipt.rsKsPrintBarCodeType.Checked = False
        sbAnswering(seen, Function(f) Nothing, Sub() Dialogs.Click(receipt.btnOk))
        receipt.Dispose()
        Assert.Contains(seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
        Dim row As DataRow = DBCONN.fnGetExecProcSelect(0, "CS_USER_KSCAT_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)).Rows(0)
        Assert.Equal(2, CInt(row("KsPrintBarCodeType")))
        receipt = New frmConfigReceipt()
        receipt.Show()
        Dialogs.Pump(500)
        Assert.False(receipt.rsKsPrintBarCodeType.Checked)
        Assert.True(receipt.rseReceiptBarCodeType.Checked)
        receipt.Dispose()
    End Sub

    ' A product label's layout, made from the settings, takes a field from the service's
    ' list of product fields, lists it, and closes without an error.
    <Fact>
    Public Sub ProductLabelLayoutTakesAProductField()
        Session.SignIn()
        Dim strLog As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RiverControl", "ErrorReport.log")
        Dim lngReports As Long = If(IO.File.Exists(strLog), New IO.FileInfo(strLog).Length, 0)
        Dim strTag As String = "PL" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim seen As New List(Of String)
        Dim receipt As New frmConfigReceipt()
        receipt.Show()
        Dialogs.Pump(500)
        ' A print form and a label, each listed with its own kind only.
        sbSelect(receipt.lvConfig, "B")
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigFormAdd, Sub()
                                                                          DirectCast(f, frmConfigFormAdd).txtFormName.Text = strTag & " 회원카드"
                                                                          Dialogs.Click(DirectCast(f, frmConfigFormAdd).btnOk)
                                                                      End Sub, Nothing), Sub() Dialogs.Click(receipt.btnFormAdd))
        sbSelect(receipt.lvConfig, "G")
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigFormAdd, Sub()
                                                                          Dim label = DirectCast(f, frmConfigFormAdd)
                                                                          label.txtFormName.Text = strTag & " 가격표"
                                                                          label.txtFormWidth.Text = "50"
                                                                          label.txtFormHeight.Text = "30"
                                                                          Dialogs.Click(label.btnOk)
                                                                      End Sub, Nothing), Sub() Dialogs.Click(receipt.btnLabelAdd))
        Assert.Equal({strTag & " 가격표"}, fnTexts(receipt.lvLabel).Where(Function(t) t.StartsWith(strTag)))
        sbSelect(receipt.lvConfig, "B")
        Assert.Equal({strTag & " 회원카드"}, fnTexts(receipt.lvForm).Where(Function(t) t.StartsWith(strTag)))
        sbSelect(receipt.lvConfig, "G")
        receipt.lvLabel.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = strTag & " 가격표").Selected = True
        Dialogs.Pump(200)
        Dim strItems As String = ""
        ' The layout window is modal; its item window (shown beside it) is filled from there.
        sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigFormReceipt, Sub()
                                                                              Dim layout = DirectCast(f, frmConfigFormReceipt)
                                                                              Try
                                                                                  Dialogs.Click(layout.btnFormItemAdd)
                                                                                  Dialogs.Pump(300)
                                                                                  Dim item = Application.OpenForms.OfType(Of frmConfigFormReceiptItemAdd)().Single()
                                                                                  item.cboItemType.fnSetKey("") = 5
                                                                                  strItems = String.Join(",", fnTexts(item.cboProductItemKey))
                                                                                  item.cboProductItemKey.SelectedIndex = 0
                                                                                  Dialogs.Click(item.btnOk)
                                                                                  Dialogs.Pump(300)
                                                                                  strItems &= "|" & String.Join(",", layout.lvFormItem.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))
                                                                              Finally
                                                                                  Dialogs.Click(layout.btnCancel)
                                                                              End Try
                                                                          End Sub, Nothing),
                    Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(receipt.lvLabel, {EventArgs.Empty}))
        receipt.Dispose()
        Assert.StartsWith("상품명,", strItems)
        Assert.Contains("바코드", strItems)
        Assert.EndsWith("|상품명", strItems)
        Assert.Equal(0, If(IO.File.Exists(strLog), New IO.FileInfo(strLog).Length, 0) - lngReports)
    End Sub

    ' My Page's payment list (결제 내역), on an open pay request (stored by the test's own call as a
    ' recharge stores one): 영수증 answers that only paid ones have a receipt; 거래명세표's preview
    ' shows the service's seller block (the stand-in's made-up seller).
    <Fact>
    Public Sub MyPageReceiptOfAnUnpaidRequestAndItsStatementWithTheSeller()
        Session.SignIn()
        Dim strPayer As String = "명세" & Guid.NewGuid().ToString("N").Substring(0, 6)
        DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_INSERT",
                                   New SqlClient.SqlParameter("@ProjectKey", 15),
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@PayDiv", "sms"),
                                   New SqlClient.SqlParameter("@PayOption", ""),
                                   New SqlClient.SqlParameter("@ReqPrice", 11000),
                                   New SqlClient.SqlParameter("@UserName", strPayer))
        Dim seen As New List(Of String)
        Dim page As New frmConfigMyPage()
        sbAnswering(seen, Function(f) Nothing, Sub()
                                                   page.Show()
                                                   Dialogs.Pump(500)
                                                   sbSelect(page.lvConfig, "C")
                                                   page.lvPayment.Items.Cast(Of ListViewItem)().Single(Function(i) RiverControl.RcCode.fnCtype(i.Tag).fnCode("UserName").ToString() = strPayer).Selected = True
                                                   Dialogs.Pump(200)
                                                   Dialogs.Click(page.btnPgReceipt)
                                               End Sub)
        Assert.Contains(seen, Function(s) s.Contains("결제한 거래만 영수증 확인이 가능합니다."))

        Dim pages As List(Of Drawing.Bitmap) = Nothing
        sbAnswering(seen, Function(f) If(TypeOf f Is PrintPreviewDialog, Sub() pages = KioskToolsTests.fnPreviewPages(DirectCast(f, PrintPreviewDialog), "statement"), Nothing),
                    Sub() Dialogs.Click(page.btnTranReceipt))
        page.Dispose()
        Assert.True(pages IsNot Nothing, String.Join(vbLf, seen))
        ' The seller's values stand in its block's first row (등록번호) and its sixth (이메일).
        Assert.True(KioskToolsTests.fnInk(pages(0), 0.61, 0.115, 0.86, 0.124) > 50, "no seller number")
        Assert.True(KioskToolsTests.fnInk(pages(0), 0.61, 0.19, 0.86, 0.197) > 50, "no seller e-mail")
    End Sub

    ' 출입 설정 saved with no exit label announces exits as 퇴장 (the sign-in's own
    ' default), not as 입장.
    <Fact>
    Public Sub AttendSettingsWithNoExitLabelFallBackToTheExitWord()
        Session.SignIn()
        Using dialogs As New Dialogs()
            Dim frm As New frmConfigAttend()
            frm.Show()
            Dialogs.Pump(500)
            frm.txtAttendOutName.Text = ""
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
            frm.Dispose()
        End Using
        Assert.Equal("퇴장", VARS_ATTEND.VARS_ATTEND_OUT_NAME)
    End Sub
    ' A voice file of the user's own, saved in 출입 설정, is shown again on reopening.
    <Fact>
    Public Sub AttendSettingsShowTheOwnVoiceFileAgain()
        Session.SignIn()
        Using New Dialogs()
            Dim frm As New frmConfigAttend()
            frm.Show()
            Dialogs.Pump(500)
            frm.cboVoiceIn.fnSetKey("") = -1
            frm.txtVoiceIn.Text = "/tmp/welcome.wav"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            Dim reopened As New frmConfigAttend()
            reopened.Show()
            Dialogs.Pump(500)
            Assert.Equal("/tmp/welcome.wav", reopened.txtVoiceIn.Text)
            reopened.Dispose()
        End Using
    End Sub
    ' A second 연령 of a name already taken is refused with the window's own message, and
    ' the name is stored once.
    <Fact>
    Public Sub TakenAgeRangeNameIsRefused()
        Session.SignIn()
        Dim strName As String = "AG" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using dialogs As New Dialogs()
            For Each result As DialogResult In {DialogResult.OK, DialogResult.None}
                Dim add As New frmConfigAgeRangeAdd()
                add.Show()
                Dialogs.Pump(200)
                add.txtAgeRangeName.Text = strName
                Dialogs.Click(add.btnOk)
                Dialogs.Pump(200)
                Assert.Equal(result, add.DialogResult)
                add.Dispose()
            Next
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이미 등록된 연령대입니다"))
        End Using
        Dim dt As DataTable = DBCONN.fnGetExecProcSelect(0, "CS_CFG_AGERANGE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Assert.Single(dt.Rows.Cast(Of DataRow)(), Function(r) r("AgeRangeName").ToString() = strName)
    End Sub
    ' 판매 계정: removing an account that the server no longer deletes (removed meanwhile) is not
    ' reported as removed; the window shows its error message instead.
    <Fact>
    Public Sub AccountDivNotDeletedIsNotReportedRemoved()
        Session.SignIn()
        Dim strName As String = "AD" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim intAccountDivKey As Integer = CInt(DBCONN.fnGetExecProcScalar(0, "CS_USER_ACCOUNTDIV_INSERT",
                                                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                         New SqlClient.SqlParameter("@AccountDivKey", 0),
                                                                         New SqlClient.SqlParameter("@AccountDivType", True),
                                                                         New SqlClient.SqlParameter("@AccountDivName", strName)))
        Dim basic As New frmConfigBasic()
        basic.Show()
        Dialogs.Pump(300)
        sbSelect(basic.lvConfig, "O")
        basic.lvAccountDiv.Items.Cast(Of ListViewItem)().Single(Function(i) CInt(RiverControl.RcCode.fnCtype(i.Tag).fnCode("AccountDivKey")) = intAccountDivKey).Selected = True
        Dialogs.Pump(200)
        DBCONN.fnGetExecProcScalar(0, "CS_USER_ACCOUNTDIV_DELETE", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                   New SqlClient.SqlParameter("@AccountDivKey", intAccountDivKey))
        Using dialogs As New Dialogs(DialogResult.Yes)
            Dialogs.Click(basic.btnAccountRemove)
            Dialogs.Pump(300)
            Assert.DoesNotContain(dialogs.Seen, Function(s) s.Contains("선택한 계정이 삭제되었습니다"))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("프로그램 오류가 발생하였습니다"))
        End Using
        basic.Dispose()
    End Sub
    ' 출입 설정's 입장/퇴장 names are read back at the next sign-in.
    <Fact>
    Public Sub AttendNamesOutliveSignIn()
        Session.SignIn()
        Using dialogs As New Dialogs()
            ' 시스템 설정 saved once: the account's own settings row, which the sign-in reads.
            Dim sys As New frmConfigSystem()
            sys.Show()
            Dialogs.Pump(500)
            Dialogs.Click(sys.btnOk)
            Dialogs.Pump(300)
            sys.Dispose()
            Dim frm As New frmConfigAttend()
            frm.Show()
            Dialogs.Pump(500)
            frm.txtAttendInName.Text = "등원"
            frm.txtAttendOutName.Text = "하원"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
        Assert.Equal("등원", VARS_ATTEND.VARS_ATTEND_IN_NAME)
        Assert.Equal("하원", VARS_ATTEND.VARS_ATTEND_OUT_NAME)
    End Sub
    ' 시스템 설정 → 담당자 관리 shows the account owner's name as 이름(관리자).
    <Fact>
    Public Sub StaffPageShowsTheOwnersName()
        Session.SignIn()
        Using New Dialogs()
            For Each blnSave As Boolean In {True, False}
                Dim sys As New frmConfigSystem()
                sys.Show()
                Dialogs.Pump(500)
                If blnSave Then Dialogs.Click(sys.btnOk) Else Assert.Equal("김대표", sys.txtUserName.Text)
                Dialogs.Pump(300)
                sys.Dispose()
            Next
        End Using
    End Sub
    ' A staff login without admin rights gets no staff menu entries, and the staff
    ' settings still open instead of failing on the empty menu.
    <Fact>
    Public Sub StaffSettingsOpenForAStaffLoginWithoutAdminRights()
        Session.SignIn()
        Dim intLoginKey As Integer = VARS.VARS_LOGIN_LOGINUSER_KEY
        Dim blnAdmin As Boolean = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF
        VARS.VARS_LOGIN_LOGINUSER_KEY = 5 : VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False
        Dim staff As New frmConfigStaff()
        Try
            staff.Show()
            Dialogs.Pump(300)
            Assert.True(staff.Visible)
            Assert.Empty(staff.lvConfig.Items)
        Finally
            staff.Dispose()
            VARS.VARS_LOGIN_LOGINUSER_KEY = intLoginKey : VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = blnAdmin
        End Try
    End Sub
    ' 로고 설정's login logo, once uploaded, is still the login window's logo after the next sign-in.
    <Fact>
    Public Sub LoginLogoOutlivesSignIn()
        Session.SignIn()
        Dim strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strFolder)
        Using bmp As New Drawing.Bitmap(128, 72)
            bmp.Save(IO.Path.Combine(strFolder, "logo.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Using ftp As New OnlineCommunityTests.LocalFtp(), ans As New ReserveTests.Answers()
            Dim sys As New frmConfigSystem()
            ans.Fill(GetType(CommonDialog).GetNestedType("DialogForm", flags)) =
                Sub(f)
                    Dim cboName = DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(sys.OpenFileDialog1), ComboBox)
                    Dim btnOpen = DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(sys.OpenFileDialog1), Button)
                    ' The file's name once the dialog has drawn its folder's thumbnails: Mono's dialog
                    ' hangs when it changes folder or closes while it still draws them. (It loads the
                    ' folder in the background and may clear the box: asked again.)
                    Dim sw As Stopwatch = Stopwatch.StartNew()
                    Do
                        Dialogs.Pump(200)
                        cboName.Text = "logo.jpg"
                        Dialogs.Click(btnOpen)
                    Loop Until f.DialogResult = DialogResult.OK OrElse sw.ElapsedMilliseconds > 10000
                End Sub
            sys.Show()
            Dialogs.Pump(500)
            ' The dialog opens in the logo's folder, not in the last one (the program's own folder, where
            ' other tests leave images).
            sys.OpenFileDialog1.InitialDirectory = strFolder
            Dialogs.Click(sys.btnLoginImage)
            Dialogs.Pump(1000)
            Dialogs.Click(sys.btnOk)
            Dialogs.Pump(300)
            sys.Dispose()
            Assert.Contains(ans.Seen, Function(s) s.Contains("로그인 로고가 등록되었습니다"))
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
        Assert.NotEqual("", Global.RenriLia.My.MySettings.Default.CONFIG_LOGIN_LOGO_IMAGE)
    End Sub

    ' On an account that never saved 시스템 설정, 출입 설정's names are read back at the next sign-in,
    ' and 시스템 설정 shows the owner's name as 이름(관리자).
    <Fact>
    Public Sub AttendNamesOutliveSignInBeforeSystemSettings()
        Session.SignIn()
        Using New Dialogs()
            Dim frm As New frmConfigAttend()
            frm.Show()
            Dialogs.Pump(500)
            frm.txtAttendInName.Text = "입실"
            frm.txtAttendOutName.Text = "퇴실"
            Dialogs.Click(frm.btnOk)
            Dialogs.Pump(300)
            frm.Dispose()
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
            Dim sys As New frmConfigSystem()
            sys.Show()
            Dialogs.Pump(500)
            Assert.Equal("김대표", sys.txtUserName.Text)
            sys.Dispose()
        End Using
        Assert.Equal("입실", VARS_ATTEND.VARS_ATTEND_IN_NAME)
        Assert.Equal("퇴실", VARS_ATTEND.VARS_ATTEND_OUT_NAME)
    End Sub
    ' 시스템 설정 saved (as the kiosk sale screen's 환경설정 opens it) before the booking settings
    ' ever were: the next sign-in keeps the booking grid's own gap and hours, so 예약 등록 opens, and
    ' its 24-hour times and booking pop-up.
    <Fact>
    Public Sub SystemSettingsSavedFirstLeaveTheBookingGridsDefaults()
        Session.SignIn()
        Dim seen As New List(Of String)
        Dim sys As New frmConfigSystem("D")
        sys.Show()
        Dialogs.Pump(300)
        sbAnswering(seen, Function(f) Nothing, Sub() Dialogs.Click(sys.btnOk))
        sys.Dispose()
        Assert.Contains(seen, Function(s) s.Contains("설정 정보가 변경되었습니다"))
        Using New Dialogs()
            Session.fnLogin(ServerFixture.UserId, ServerFixture.UserPwd).Dispose()
        End Using
        Assert.Equal(5, VARS_RESERVE.VARS_RESERVE_MINUTE_GAP)
        Assert.Equal(0, VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START)
        Assert.Equal(23, VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END)
        Assert.Equal("HH:mm", VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT)
        Assert.True(VARS_RESERVE.VARS_RESERVE_POPUP_TF)
    End Sub
    ' 상담 구분 설정: a division added twice under one name is refused the second time
    ' (이미 등록한 상담 구분입니다) and the list holds it once.
    <Fact>
    Public Sub CounselDivNameTakenIsRefused()
        Session.SignIn()
        Dim strName As String = "D" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim seen As New List(Of String)
        Dim frm As New frmConfigCounsel()
        frm.Show()
        Dialogs.Pump(300)
        sbSelect(frm.lvConfig, "A")
        For i As Integer = 1 To 2
            sbAnswering(seen, Function(f) If(TypeOf f Is frmConfigCounselDivAdd, Sub()
                                                                                    DirectCast(f, frmConfigCounselDivAdd).txtCounselDivName.Text = strName
                                                                                    Dialogs.Click(DirectCast(f, frmConfigCounselDivAdd).btnOk)
                                                                                    If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                                                                                End Sub, Nothing), Sub() Dialogs.Click(frm.btnCounselDivAdd))
        Next
        Dim lst As List(Of String) = fnTexts(frm.lvCounselDiv)
        frm.Dispose()
        Assert.Contains(seen, Function(s) s.Contains("이미 등록한 상담 구분입니다"))
        Assert.Single(lst.Where(Function(s) s = strName))
        ' 상담 항목 and 상담 차트 refuse a name taken alike.
        Using dialogs As New Dialogs()
            For i As Integer = 1 To 2
                Dim ques As New frmConfigCounselQuesAdd()
                ques.Show()
                Dialogs.Pump(200)
                ques.txtQuesTitle.Text = strName
                Dialogs.Click(ques.btnOk)
                ques.Dispose()
                Dim chart As New frmConfigCounselChartAdd()
                chart.Show()
                Dialogs.Pump(200)
                chart.txtChartName.Text = strName
                chart.txtChartFileName.Text = "chart.png"
                Dialogs.Click(chart.btnOk)
                chart.Dispose()
            Next
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이미 등록한 상담 항목입니다"))
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("이미 등록한 상담 차트명입니다"))
        End Using
    End Sub

    ' 상담 설정 opened by a staff member who is neither the owner nor an administrator loads with
    ' no sections listed, instead of failing on selecting the first section.
    <Fact>
    Public Sub CounselSettingsOpenForStaffWithoutSections()
        Session.SignIn()
        Dim intLoginKey As Integer = VARS.VARS_LOGIN_LOGINUSER_KEY
        Dim blnAdmin As Boolean = VARS_MENUUSE.VARS_ADMIN_PERMIT_TF
        VARS.VARS_LOGIN_LOGINUSER_KEY = 1
        VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False
        Try
            Dim frm As New frmConfigCounsel()
            frm.Show()
            Dialogs.Pump(300)
            Assert.True(frm.Visible)
            Assert.Empty(frm.lvConfig.Items)
            frm.Dispose()
        Finally
            VARS.VARS_LOGIN_LOGINUSER_KEY = intLoginKey
            VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = blnAdmin
        End Try
    End Sub

    ' 예약 시간 설정: a time registered for 화 and 목 is listed under each of them, and 삭제 on the
    ' 화 one removes that day's alone.
    <Fact>
    Public Sub ReserveTimeIsListedUnderEachTickedDay()
        Session.SignIn()
        Dim frm As New frmConfigReserveTimeList()
        frm.Show()
        Dialogs.Pump(300)
        sbAnswering(New List(Of String), Function(f) If(TypeOf f Is frmConfigReserveTimeAdd, Sub()
                                                                                             Dim add As frmConfigReserveTimeAdd = DirectCast(f, frmConfigReserveTimeAdd)
                                                                                             add.dtpReserveTime.Value = Today.AddHours(13).AddMinutes(35)
                                                                                             add.chkOutReserveTueTF.Checked = True
                                                                                             add.chkOutReserveThuTF.Checked = True
                                                                                             Dialogs.Click(add.btnOk)
                                                                                         End Sub, Nothing), Sub() Dialogs.Click(frm.btnReserveTimeAdd))
        Dim fnAt = Function(lv As ListView) lv.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(1).Text = "13:35")
        Assert.NotNull(fnAt(frm.lvTue))
        Assert.NotNull(fnAt(frm.lvThu))
        fnAt(frm.lvTue).Selected = True
        Dialogs.Pump(200)
        Using New Dialogs(DialogResult.Yes)
            Dialogs.Click(frm.btnReserveTimeRemove)
            Dialogs.Pump(300)
        End Using
        Assert.Null(fnAt(frm.lvTue))
        Assert.NotNull(fnAt(frm.lvThu))
        frm.Dispose()
    End Sub

    ' 예약 시간 설정 lists a day's times in order of time: 10:00, then 09:00, added for 월
    ' read 09:00 above 10:00.
    <Fact>
    Public Sub ReserveTimesAreListedInOrderOfTime()
        Session.SignIn()
        Dim frm As New frmConfigReserveTimeList()
        frm.Show()
        Dialogs.Pump(300)
        For Each intHour As Integer In {10, 9}
            sbAnswering(New List(Of String), Function(f) If(TypeOf f Is frmConfigReserveTimeAdd, Sub()
                                                                                                 Dim add As frmConfigReserveTimeAdd = DirectCast(f, frmConfigReserveTimeAdd)
                                                                                                 add.dtpReserveTime.Value = Today.AddHours(intHour)
                                                                                                 add.chkOutReserveMonTF.Checked = True
                                                                                                 Dialogs.Click(add.btnOk)
                                                                                             End Sub, Nothing), Sub() Dialogs.Click(frm.btnReserveTimeAdd))
        Next
        Assert.Equal({"09:00", "10:00"}, frm.lvMon.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray())
        frm.Dispose()
    End Sub

End Class
