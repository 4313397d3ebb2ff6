' Fills and switches the panels of a settings form split into menu sections. update_combo fills
' the combo boxes, and update_info then reads several stored procedures to fill every panel and
' sets the selected values in those combos. It also stores the name-check result in a global flag.
' Choosing an entry in lvConfig shows only the matching panel. The shop and payment sections also
' reload their data on each visit. update_shop keeps the shop table in VARS_COMBO.dtShop so other
' code can reuse it.
Imports System.Data.SqlClient

Partial Public Class frmConfigMyPage
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Loads the choice lists for the combos. This must run before update_info, because update_info
    ''' selects saved values by key and can only match entries that are already listed.
    ''' </summary>
    Private Sub update_combo()
        Call FUNC_COMBO.fnSetAutoComboUserDiv(cboUserDiv, "업종 분류 선택")
        Call RiverControl.RcCombo.fnSetComboWeatherArea(cboAddrIdx, "지역 선택")

        ' Each push-event combo gets the same option set from one helper. The empty label and
        ' False are passed identically to all seven calls.
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushLoginTF, "", False)
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushNewMemTF, "", False)
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushNewPayTF, "", False)
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushNewReserveTF, "", False)
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushNewCounselTF, "", False)
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushNewAttendTF, "", False)
        Call FUNC_COMBO.fnSetAutoComboPushReceiver(cboPushNewDelayTF, "", False)

        ' Offers 1 to 10 days as the warning lead time, with each entry's value equal to its day
        ' count.
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("1일전", 1))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("2일전", 2))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("3일전", 3))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("4일전", 4))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("5일전", 5))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("6일전", 6))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("7일전", 7))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("8일전", 8))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("9일전", 9))
        cboEndMemberDayGap.Items.Add(New RiverControl.RcCode("10일전", 10))
        ' Presets the lead time to 4 days. update_info later overwrites this with the saved
        ' CONFIG_END_MEMBER_DAYGAP setting.
        cboEndMemberDayGap.fnSetKey("") = 4
    End Sub

    ''' <summary>
    ''' Shows one settings panel per menu entry, chosen by the letter stored in the entry's Tag.
    ''' </summary>
    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' The event also fires when the selection is cleared, leaving nothing selected. In that
        ' case the current panel stays as it is.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub

        Try
            ' Resetting intKey to 0 means update_shop highlights no shop row unless a later step
            ' sets intKey again.
            intKey = 0
            strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString
            ' Every panel is hidden first, so a Tag letter with no matching Case leaves all panels
            ' hidden.
            pnlUserInfo.Visible = False
            pnlUserPlan.Visible = False
            pnlShopInfo.Visible = False
            pnlCompanyInfo.Visible = False
            pnlHeadCompanyTF.Visible = False
            pnlConfigAutoPush.Visible = False
            pnlSecurity.Visible = False
            pnlUserPayment.Visible = False

            Select Case strCurrentMenuIndex
                Case "A" '내 정보
                    pnlUserInfo.Visible = True
                Case "P" '사용요금
                    pnlUserPlan.Visible = True
                Case "J" '지점관리
                    pnlShopInfo.Visible = True
                    ' Only the shop and payment sections fetch data on each visit. The other
                    ' panels keep whatever update_info last loaded.
                    Call update_shop()
                Case "B" '업체정보
                    pnlCompanyInfo.Visible = True
                Case "D" '본사정보
                    pnlHeadCompanyTF.Visible = True
                Case "F" '자동푸시
                    pnlConfigAutoPush.Visible = True
                Case "S" '보안
                    pnlSecurity.Visible = True
                Case "C" '결제관리
                    pnlUserPayment.Visible = True
                    Call update_payment()
            End Select
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Switches panels from code by selecting the first menu entry whose Tag equals ItemIndex. This
    ''' raises SelectedIndexChanged, which does the actual panel switch. If no entry matches,
    ''' nothing changes.
    ''' </summary>
    Private Sub ViewPnlConfig(ItemIndex As String)
        For Each lvItem As ListViewItem In lvConfig.Items
            If lvItem.Tag.ToString = ItemIndex Then lvItem.Selected = True : Exit For
        Next
    End Sub

    ''' <summary>
    ''' Runs a series of queries and copies the results into the controls. In each loop the last
    ''' returned row wins. Any exception stops the remaining queries and is reported, so later
    ''' panels keep their earlier contents. The cursor is restored in Finally either way.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtUserName.Text = dr("UserName").ToString

                    ' The login email is shown only when VARS_LOGIN_LOGINUSER_KEY is 0. For any
                    ' other login it is masked.
                    If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Then
                        txtUserEmailId.Text = dr("UserEmailId").ToString
                    Else
                        txtUserEmailId.Text = "●●●●●●●●●"
                    End If

                    txtUserTel.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("UserTel").ToString)
                    txtUserMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("UserMobile").ToString)
                    txtUserEmail.Text = dr("UserEmail").ToString
                    RiverControl.RcCode.fnSetComboValue(cboUserDiv, CInt(dr("UserDivKey")), "")
                    cboAddrIdx.fnSetKey("") = CInt(dr("UserAddrIdx"))
                    dtpRegDate = CDate(dr("RegDate"))
                    txtRegDate.Text = RiverControl.RcUserLib.fnFormatDate(dtpRegDate)

                    ' The agree and deny buttons are mutually exclusive, so only the action that
                    ' changes the current SMS consent state is offered.
                    If CBool(dr("SmsEventTF")) = True Then
                        txtSmsEventTF.Text = RiverControl.RcUserLib.fnFormatDate(dr("SmsEventDate")) & " 수신 동의"
                        txtSmsEventTF.ForeColor = Color.Black
                        btnSmsEventAgree.Visible = False
                        btnSmsEventDeny.Visible = True
                    Else
                        txtSmsEventTF.Text = RiverControl.RcUserLib.fnFormatDate(dr("SmsEventDate")) & " 수신 거부"
                        txtSmsEventTF.ForeColor = Color.OrangeRed
                        btnSmsEventAgree.Visible = True
                        btnSmsEventDeny.Visible = False
                    End If
                Next
            End If

            ' This query and the next two are keyed by the head user, not the logged-in user, so
            ' plan and billing data come from the head account.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtPriceName.Text = dr("BasePriceName").ToString

                    ' A member limit tied to a price plan shows that plan's name. Without a plan,
                    ' a limit of -1 shows as unlimited in blue, and any other number shows as a
                    ' count limit.
                    If dr("MemberLimitKey") > 0 Then
                        txtLimitPriceName.Text = dr("LimitPriceName").ToString
                    Else
                        If dr("MemberLimit") = -1 Then
                            txtLimitPriceName.Text = "무제한"
                            txtLimitPriceName.ForeColor = Color.DodgerBlue
                        Else
                            txtLimitPriceName.Text = RiverControl.RcUserLib.fnFormatComma(CStr(dr("MemberLimit"))) & "명 제한"
                        End If
                    End If

                    txtMonthPrice.Text = RiverControl.RcUserLib.fnFormatComma(CStr(dr("MonthPrice"))) & "원"
                    txtCurrentDate.Text = RiverControl.RcUserLib.fnFormatDate(dr("LimitDate"))

                    Dim CurrentHeadUserCount As Integer = 0
                    ' The extra head-user charge applies only when head-user use is on and
                    ' HeadUserCount exceeds 1. It bills every slot except the first: HeadUserLimit
                    ' 3 at HeadUserPrice 10000 gives (3-1)*10000 = 20000. With MonthPrice 30000
                    ' the total shown is 50000.
                    If CBool(dr("HeadUserUseTF")) And dr("HeadUserCount") > 1 Then
                        CurrentHeadUserCount = (dr("HeadUserLimit") - 1) * CInt(dr("HeadUserPrice"))
                        txtHeadUserPrice.Text = RiverControl.RcUserLib.fnFormatComma(CurrentHeadUserCount) & "원"
                    Else
                        CurrentHeadUserCount = 0
                        txtHeadUserPrice.Text = "0"
                    End If
                    txtSumPrice.Text = RiverControl.RcUserLib.fnFormatComma(CStr(dr("MonthPrice") + CurrentHeadUserCount)) & "원"

                    txtSmsMoney.Text = RiverControl.RcUserLib.fnFormatComma(dr("SmsMoney").ToString) & "원"
                    txtSmsMoneyPay.Text = RiverControl.RcUserLib.fnFormatComma(dr("SmsMoneyPay").ToString) & "원"
                    txtSmsMoneyService.Text = RiverControl.RcUserLib.fnFormatComma(dr("SmsMoneyService").ToString) & "원"
                    ' The service SMS balance and its label are shown only when that balance is
                    ' positive.
                    If CInt(dr("SmsMoneyService")) > 0 Then
                        lblSmsMoneyService.Visible = True
                        txtSmsMoneyService.Visible = True
                    Else
                        lblSmsMoneyService.Visible = False
                        txtSmsMoneyService.Visible = False
                    End If
                    txtTalk.Text = dr("talk").ToString & "원"
                    txtTalkF.Text = dr("talkF").ToString & "원"
                    txtTalkImg.Text = dr("talkImg").ToString & "원"
                    txtSms.Text = dr("sms").ToString & "원"
                    txtLms.Text = dr("lms").ToString & "원"
                    txtMms.Text = dr("mms").ToString & "원"

                    ' Disables the limit-date button when the paid period ends more than three
                    ' months from now. An end date four months away disables it, while one two
                    ' months away leaves it as it was.
                    If dr("LimitDate") > Now.AddMonths(3) Then btnLimitDate.Enabled = False
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT_HEADUSER", New SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    chkHeadUserUseTF.Checked = CBool(dr("HeadUserUseTF"))

                    ' The head-user checkbox is locked in three cases: it is already on with more
                    ' than one head user, the login is in test mode, or
                    ' VARS_USEPLAN.VARS_PRICE_KEY is 0.
                    If chkHeadUserUseTF.Checked = True And CInt(dr("HeadUserCount")) > 1 Then chkHeadUserUseTF.Enabled = False
                    If VARS.VARS_LOGIN_TEST_MODE_TF Then chkHeadUserUseTF.Enabled = False
                    If VARS_USEPLAN.VARS_PRICE_KEY = 0 Then chkHeadUserUseTF.Enabled = False
                Next
            End If

            '사용자 명의인증
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_NAMEAUTH_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

            ' Updates the global VARS_LOGIN_NAME_AUTH_TF along with the controls. A missing row
            ' counts as not verified, so the verify button is enabled.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    If CBool(dr("NameAuthTF")) = True Then
                        VARS.VARS_LOGIN_NAME_AUTH_TF = True
                        txtRealName.Text = dr("RealName").ToString
                        btnUserNameAuth.Enabled = False
                    Else
                        VARS.VARS_LOGIN_NAME_AUTH_TF = False
                        btnUserNameAuth.Enabled = True
                    End If
                Next
            Else
                VARS.VARS_LOGIN_NAME_AUTH_TF = False
                btnUserNameAuth.Enabled = True
            End If

            '자동푸시 설정
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOPUSH_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    RiverControl.RcCode.fnSetComboValue(cboPushLoginTF, CInt(dr("PushLoginTF")), "")
                    RiverControl.RcCode.fnSetComboValue(cboPushNewMemTF, CInt(dr("PushNewMemTF")), "")
                    RiverControl.RcCode.fnSetComboValue(cboPushNewPayTF, CInt(dr("PushNewPayTF")), "")
                    RiverControl.RcCode.fnSetComboValue(cboPushNewReserveTF, CInt(dr("PushNewReserveTF")), "")
                    RiverControl.RcCode.fnSetComboValue(cboPushNewCounselTF, CInt(dr("PushNewCounselTF")), "")
                    RiverControl.RcCode.fnSetComboValue(cboPushNewAttendTF, CInt(dr("PushNewAttendTF")), "")
                    RiverControl.RcCode.fnSetComboValue(cboPushNewDelayTF, CInt(dr("PushNewDelayTF")), "")
                Next
            End If

            '프리미엄 리포트
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PREMIUM_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' With no premium row, all four report boxes are cleared rather than left at earlier
            ' values.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    chkPremiumReportTF.Checked = CBool(dr("PremiumReportTF"))
                    chkPremiumReport1.Checked = CBool(dr("Report1TF"))
                    chkPremiumReport2.Checked = CBool(dr("Report2TF"))
                    chkPremiumReport3.Checked = CBool(dr("Report3TF"))
                Next
            Else
                chkPremiumReportTF.Checked = False
                chkPremiumReport1.Checked = False
                chkPremiumReport2.Checked = False
                chkPremiumReport3.Checked = False
            End If

            ' The birthday and expiry alert options come from local user settings, not from the
            ' database.
            chkBirthMemberAlertTF.Checked = My.Settings.CONFIG_BIRTH_MEMBER_TF
            chkEndMemberAlertTF.Checked = My.Settings.CONFIG_END_MEMBER_TF
            cboEndMemberDayGap.fnSetKey("") = My.Settings.CONFIG_END_MEMBER_DAYGAP

            '보안설정
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SECURITY_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    chkUnknownIpMobileTF.Checked = CBool(dr("UnknownIpMobileTF"))
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lvShop from the user's shops. The full result set, including rows flagged RemoveTF,
    ''' stays in VARS_COMBO.dtShop, but only rows that are not removed are listed.
    ''' </summary>
    Private Sub update_shop()
        Try
            Me.Cursor = Cursors.WaitCursor
            VARS_COMBO.dtShop = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SHOPINFO_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@RemoveTF", -1))

            lvShop.BeginUpdate()
            lvShop.Items.Clear()

            If VARS_COMBO.dtShop.Rows.Count > 0 Then
                For Each dr As DataRow In VARS_COMBO.dtShop.Rows
                    ' RemoveTF is evaluated as a Boolean through late binding, so removed shops
                    ' are skipped here even though the query asked for all shops with -1.
                    If Not dr("RemoveTF") Then
                        With lvShop.Items.Add("", 0)
                            ' With item style turned off for subitems, the blue colour set below
                            ' applies only to the shop name column and not to the phone, address
                            ' or date columns.
                            .UseItemStyleForSubItems = False
                            ' The Tag wraps the whole data row, so handlers for the selected item
                            ' can read any column without another query.
                            .Tag = New RiverControl.RcCode("", dr)
                            .Text = dr("ShopName").ToString

                            ' ShopKey 1 is the main store. It gets a suffix on its name and a blue
                            ' colour.
                            If dr("ShopKey") = 1 Then
                                .Text = dr("ShopName").ToString & "(대표매장)"
                                .ForeColor = Color.DodgerBlue
                            End If

                            .SubItems.Add(dr("ShopTel").ToString)
                            .SubItems.Add(dr("ShopAddress").ToString)
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("RegDate").ToString))

                            ' Reselects the shop whose key matches intKey and scrolls it into
                            ' view. With intKey at 0, as set on panel switch, no row is selected.
                            If Me.intKey = CInt(dr("ShopKey")) Then
                                .Selected = True
                                .EnsureVisible()
                            End If
                        End With
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate sits in Finally so the list resumes painting even when loading fails.
            lvShop.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
