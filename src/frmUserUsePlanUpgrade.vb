' Lets the user either switch their price plan or add a member-limit product, then works out the
' new monthly price and a prorated payment for the rest of the current period. On Load,
' update_info reads the user's usage row and both price lists into fields and controls. Each
' selection change then runs sbCalPayPrice, which sets intMonthPriceAfter and the payment box.
' btnOk runs fnFormValidCheck, which recalculates once more before the dialog closes with OK, so
' callers read the fnGet getters afterwards. rsUpgradeDiv picks the plan branch or the
' member-limit branch at every step.
Imports RiverControl
Imports RiverControl.RcUserLib
Public Class frmUserUsePlanUpgrade
    ''' <summary>
    ''' Must be set before the form is shown; when True, Load unchecks rsUpgradeDiv so the form
    ''' opens in member-limit mode.
    ''' </summary>
    Public Property MODE_MEMBER_LIMIT_RELEASE As Boolean = False

    Private Sub frmUserUsePlanUpgrade_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' update_info runs after this, so the list loading and its final SelectedIndex assignments
        ' recalculate the price in whichever mode was chosen here.
        If MODE_MEMBER_LIMIT_RELEASE Then rsUpgradeDiv.Checked = False
        update_info()
    End Sub

#Region " 결과 값 "
    ''' <summary>
    ''' Returns the amount that sbCalPayPrice last wrote into txtPaymentMoney.
    ''' </summary>
    Public Function fnGetPayPrice() As Integer
        Return txtPaymentMoney.GetMoneyValueInt
    End Function
    ''' <summary>
    ''' IIf evaluates both arguments, so both combo boxes are queried, but only the key of the combo
    ''' matching the current mode is returned.
    ''' </summary>
    Public Function fnGetPriceKey() As Integer
        Return IIf(rsUpgradeDiv.Checked, cboPremiumPrice.fnGetSelectedKey, cboPriceMemberLimit.fnGetSelectedKey)
    End Function
    Public Function fnGetPriceText() As String
        Return IIf(rsUpgradeDiv.Checked, cboPremiumPrice.Text, cboPriceMemberLimit.Text)
    End Function
    ''' <summary>
    ''' The product code and the name from fnGetProductName depend only on rsUpgradeDiv, so they
    ''' always describe the same mode as the price key.
    ''' </summary>
    Public Function fnGetProductCode() As String
        Return IIf(rsUpgradeDiv.Checked, "pricetable", "limitmember")
    End Function
    Public Function fnGetProductName() As String
        Return IIf(rsUpgradeDiv.Checked, "요금제변경", "회원제한")
    End Function
    ''' <summary>
    ''' Can hold a marker (-1, -2, -3, -99) instead of a price, so it is meaningful only after
    ''' fnFormValidCheck has returned True.
    ''' </summary>
    Public Function fnGetMonthPriceAfter() As Integer
        Return intMonthPriceAfter
    End Function
#End Region

#Region " 리스트 업데이트 "
    ''' <summary>
    ''' State shared by update_info, sbCalPayPrice and fnFormValidCheck; if the usage query returns
    ''' no rows, these defaults (Now and 0) stay in place.
    ''' </summary>
    Dim dtpNowDate As Date = Now
    Dim dtpPremiumDate As Date = Now
    Dim intPriceKey As Integer = 0
    Dim intMemberLimitKey As Integer = 0
    Dim intBasePrice As Integer = 0
    Dim intMemberCount As Integer = 0
    Dim intMemberLimit As Integer = 0
    Dim intMemberLimitPrice As Integer = 0
    Dim intMemberLimitPriceBefore As Integer = 0
    Dim intMonthPrice As Integer = 0
    Dim intMonthPriceAfter As Integer = 0
    Dim dtpCurrentLimitDate As Date = Now
    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor
            ' If the procedure returns several rows, the loop overwrites the fields each time, so
            ' the last row's values are kept.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY))
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    dtpNowDate = r("NowDate")
                    ' A premium plan counts only while its limit date is not before the server's
                    ' NowDate. The premium date is cut to midnight so that sbCalPayPrice can
                    ' compare whole days. Otherwise a fixed constant is used and the period end
                    ' comes from LimitDate.
                    If CBool(r("PremiumTF")) And r("PremiumLimitDate") >= dtpNowDate Then
                        dtpPremiumDate = CDate(CDate(r("PremiumLimitDate")).ToString("yyyy-MM-dd 00:00:00"))
                        dtpCurrentLimitDate = r("PremiumLimitDate")
                    Else
                        dtpPremiumDate = #9/30/2023#
                        dtpCurrentLimitDate = r("LimitDate")
                    End If

                    intPriceKey = r("PriceKey")
                    intBasePrice = r("BasePrice")
                    txtPriceName.Text = r("BasePriceName").ToString
                    intMemberCount = r("MemberCount")
                    intMemberLimit = r("MemberLimitHead")
                    intMemberLimitKey = r("MemberLimitKey")
                    ' A positive MemberLimitKey means a purchased limit product, so its name is
                    ' shown. Otherwise -1 shows unlimited and any other value shows a head count,
                    ' e.g. 50 gives "50명 제한".
                    If intMemberLimitKey > 0 Then
                        txtLimitPriceName.Text = r("LimitPriceName").ToString
                    Else
                        If intMemberLimit = -1 Then
                            txtLimitPriceName.Text = "무제한"
                            txtLimitPriceName.ForeColor = Color.DodgerBlue
                        Else
                            txtLimitPriceName.Text = fnFormatComma(intMemberLimit) + "명 제한"
                        End If
                    End If
                    intMemberLimitPrice = r("LimitPrice")
                    intMemberLimitPriceBefore = r("LimitPriceBefore")
                    intMonthPrice = r("MonthPrice")
                    txtMonthPrice.Text = fnFormatComma(intMonthPrice) + "원"
                    txtCurrentDate.Text = fnFormatDate(dtpCurrentLimitDate)
                Next
            End If

            ' Each plan row fills both the list view and cboPremiumPrice. The RcCode wraps the
            ' whole DataRow so that sbCalPayPrice can read PayPrice and PriceMemberLimit from the
            ' selection. The placeholder at index 0 has key 0, which means nothing is chosen.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_VITAMIN_PRICETABLE_SELECT_LIST")
            lvPricceTable.BeginUpdate()
            lvPricceTable.Items.Clear()
            cboPremiumPrice.BeginUpdate()
            cboPremiumPrice.Items.Clear()
            cboPremiumPrice.Items.Add(New RcCode("플랜 선택", 0))
            If dt.Rows.Count > 0 Then
                Dim lvItem As ListViewItem
                For Each r As DataRow In dt.Rows
                    lvItem = lvPricceTable.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RcCode("", r)
                    lvItem.Text = r("PriceName").ToString()
                    lvItem.SubItems.Add(fnFormatComma(r("PayPrice")))
                    lvItem.SubItems.Add(r("talk"))
                    lvItem.SubItems.Add(r("talkF"))
                    lvItem.SubItems.Add(r("sms"))
                    lvItem.SubItems.Add(r("lms"))
                    lvItem.SubItems.Add(r("mms"))
                    lvItem.SubItems.Add(r("PriceUserLimit"))
                    lvItem = Nothing
                    cboPremiumPrice.Items.Add(New RcCode(r("PriceName").ToString, r))
                Next
            End If

            cboPriceMemberLimit.BeginUpdate()
            cboPriceMemberLimit.Items.Clear()
            cboPriceMemberLimit.Items.Add(New RcCode("제한 선택", 0))

            ' Unlimited users (-1) get no limit options, only the key-0 placeholder, so
            ' member-limit mode always fails validation for them.
            If intMemberLimit <> -1 Then
                dt = DBCONN.fnGetExecProcSelect(0, "CS_VITAMIN_PRICEMEMBERLIMIT_SELECT")
                ' Two rows, head count and price, each with seven blank cells. The procedure's
                ' rows fill columns 1, 2, 3 and so on in order.
                With lvMemberLimit.Items.Add("인원(명)", 0)
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                End With
                With lvMemberLimit.Items.Add("금액(원)", 0)
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                    .SubItems.Add("")
                End With

                Dim intColCount As Integer = 1
                If dt.Rows.Count > 0 Then
                    For Each r As DataRow In dt.Rows
                        lvMemberLimit.Items.Item(0).SubItems(intColCount).Text = fnFormatComma(r("LimitCount"))
                        lvMemberLimit.Items.Item(1).SubItems(intColCount).Text = fnFormatComma(r("PayPrice"))
                        intColCount += 1
                        ' Offers only limits above both the current member count and the current
                        ' limit. For example, with 120 members and a limit of 100, a 100 option is
                        ' hidden and a 150 option is listed.
                        If r("LimitCount") > intMemberCount And r("LimitCount") > intMemberLimit Then
                            cboPriceMemberLimit.Items.Add(New RcCode(String.Format("{0}({1}명)", r("PriceName"), fnFormatComma(r("LimitCount"))), r))
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            ' These run even after an error. Selecting the placeholder raises
            ' SelectedIndexChanged, so sbCalPayPrice shows the "nothing chosen" state.
            If cboPriceMemberLimit.Items.Count > 0 Then cboPriceMemberLimit.SelectedIndex = 0
            If cboPremiumPrice.Items.Count > 0 Then cboPremiumPrice.SelectedIndex = 0
            cboPriceMemberLimit.EndUpdate()
            cboPremiumPrice.EndUpdate()
            lvPricceTable.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " 예약 폼 체크 "
    ''' <summary>
    ''' Disables the panel and buttons first; on False, btnOk_Click re-enables them. The final
    ''' sbCalPayPrice call makes the payment match the selection being confirmed.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If rsUpgradeDiv.Checked Then
            If cboPremiumPrice.fnGetSelectedKey = 0 Then
                ShowMsg("변경할 플랜을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                cboPremiumPrice.Focus()
                Return False
            Else
                If cboPremiumPrice.fnGetSelectedKey = intPriceKey Then
                    ShowMsg("현재 이용중인 플랜과 동일한 플랜을 선택하였습니다.", MsgBoxStyle.Exclamation)
                    cboPremiumPrice.Focus()
                    Return False
                End If

            End If
        Else
            ' A free base plan (BasePrice 0) cannot take a member-limit product.
            If intBasePrice = 0 Then
                ShowMsg("무료 요금제는 회원 제한을 추가할 수 없습니다. 요금제를 변경해 주세요.", MsgBoxStyle.Exclamation)
                cboPriceMemberLimit.Focus()
                Return False
            End If
            If cboPriceMemberLimit.fnGetSelectedKey = 0 Then
                ShowMsg("변경할 플랜을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                cboPriceMemberLimit.Focus()
                Return False
            Else
                If cboPriceMemberLimit.fnGetSelectedKey = intMemberLimitKey Then
                    ShowMsg("현재 이용중인 플랜과 동일한 플랜을 선택하였습니다.", MsgBoxStyle.Exclamation)
                    cboPremiumPrice.Focus()
                    Return False
                End If

            End If
        End If

        ' Relies on the text that sbCalPayPrice writes for the -1 marker, so the check reflects
        ' the most recent recalculation.
        If txtMonthPriceAfter.Text = "변경 불가" Then
            ShowMsg("선택한 플랜으로는 변경을 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Call sbCalPayPrice()
        End If

        Return True
    End Function

#End Region

#Region " 예약하기 클릭 "
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' Setting DialogResult closes the modal form, and the caller then reads the getters.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region
    Private Sub lvPricceTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPricceTable.SelectedIndexChanged
        If rsUpgradeDiv.Checked Then
            ' Only in plan mode does clicking a table row select the plan with the same PriceKey
            ' in the combo.
            cboPremiumPrice.fnSetKey("") = lvPricceTable.fnSelectKey("PriceKey")
        End If
    End Sub

    ''' <summary>
    ''' Shows the list that matches the mode and recalculates, because the formula and validity
    ''' rules differ between the two modes.
    ''' </summary>
    Private Sub rsUpgradeDiv_CheckedChanged() Handles rsUpgradeDiv.CheckedChanged
        If rsUpgradeDiv.Checked Then
            lvPricceTable.Visible = True
            lvMemberLimit.Visible = False
        Else
            lvPricceTable.Visible = False
            lvMemberLimit.Visible = True
        End If
        Call sbCalPayPrice()
    End Sub

    Private Sub cboPremiumPrice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPremiumPrice.SelectedIndexChanged
        Call sbCalPayPrice()
    End Sub

    Private Sub cboPriceMemberLimit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPriceMemberLimit.SelectedIndexChanged
        Call sbCalPayPrice()
    End Sub

    ''' <summary>
    ''' Writes intMonthPriceAfter as either a new monthly price or a marker: -99 not computed, -1
    ''' change not allowed, -2 no plan chosen, -3 no limit chosen. It returns early while either
    ''' combo is empty, for example before update_info fills them.
    ''' </summary>
    Private Sub sbCalPayPrice()
        If cboPremiumPrice.Items.Count = 0 Then Exit Sub
        If cboPriceMemberLimit.Items.Count = 0 Then Exit Sub
        Try
            txtSelectPlan.Visible = False
            txtSelectLimit.Visible = False
            Dim dtpCalDate As Date = dtpNowDate
            intMonthPriceAfter = -99
            If rsUpgradeDiv.Checked Then
                cboPremiumPrice.Enabled = True
                cboPriceMemberLimit.Enabled = False
                ' While an active premium period has not ended (now is before the day after
                ' dtpPremiumDate), proration starts from dtpPremiumDate instead of now.
                If dtpCalDate < dtpPremiumDate.AddDays(1) Then dtpCalDate = dtpPremiumDate
                If cboPremiumPrice.fnGetSelectedKey > 0 Then
                    With cboPremiumPrice.fnGetSelectedRcCode
                        ' A plan with a member cap gives 0 if the members fit and -1 if they
                        ' don't; the later check against intMonthPrice turns that 0 into -1
                        ' whenever the current price is positive. A plan cheaper than the current
                        ' base is rejected. Otherwise: plan price + current limit price -
                        ' LimitPriceBefore, e.g. 30,000 + 10,000 - 5,000 = 35,000.
                        If .fnCodeRow("PriceMemberLimit") > 0 Then
                            If intMemberCount > .fnCodeRow("PriceMemberLimit") Then
                                intMonthPriceAfter = -1
                            Else
                                intMonthPriceAfter = 0
                            End If
                        ElseIf intBasePrice > .fnCodeRow("PayPrice") Then
                            intMonthPriceAfter = -1
                        Else
                            intMonthPriceAfter = .fnCodeRow("PayPrice") + intMemberLimitPrice - intMemberLimitPriceBefore
                        End If
                    End With
                Else
                    txtSelectPlan.Visible = True
                End If
            Else
                cboPremiumPrice.Enabled = False
                cboPriceMemberLimit.Enabled = True
                If cboPriceMemberLimit.fnGetSelectedKey > 0 Then
                    With cboPriceMemberLimit.fnGetSelectedRcCode()
                        ' Choosing a lower limit key or a smaller head count is rejected.
                        ' Otherwise: base + new limit price - LimitPriceBefore, e.g. 20,000 +
                        ' 15,000 - 5,000 = 30,000.
                        If intMemberLimitKey > .fnCodeRow("MemberLimitKey") Then
                            intMonthPriceAfter = -1
                        ElseIf intMemberLimit > .fnCodeRow("LimitCount") Then
                            intMonthPriceAfter = -1
                        Else
                            intMonthPriceAfter = intBasePrice + .fnCodeRow("PayPrice") - intMemberLimitPriceBefore
                        End If
                    End With
                Else
                    txtSelectLimit.Visible = True
                End If
            End If
            ' Blocks any result below the current monthly price. This also turns the -99 default
            ' into -1 whenever intMonthPrice is above -99. The -2 and -3 checks below override it
            ' afterwards.
            If intMonthPriceAfter < intMonthPrice Then intMonthPriceAfter = -1
            If rsUpgradeDiv.Checked And cboPremiumPrice.fnGetSelectedKey = 0 Then
                intMonthPriceAfter = -2
            End If
            If (Not rsUpgradeDiv.Checked) And cboPriceMemberLimit.fnGetSelectedKey = 0 Then
                intMonthPriceAfter = -3
            End If
            If intMonthPriceAfter = -1 Then
                txtMonthPriceAfter.Text = "변경 불가"
                txtMonthPriceAfter.ForeColor = Color.OrangeRed
                txtPaymentMoney.Enabled = False
            ElseIf intMonthPriceAfter = -2 Then
                txtMonthPriceAfter.Text = ""
                txtPaymentMoney.Enabled = False
                cboPremiumPrice.Focus()
            ElseIf intMonthPriceAfter = -3 Then
                txtMonthPriceAfter.Text = ""
                txtPaymentMoney.Enabled = False
                cboPriceMemberLimit.Focus()
            ElseIf intMonthPriceAfter = -99 Then
                txtMonthPriceAfter.Text = ""
                txtMonthPriceAfter.ForeColor = Color.OrangeRed
                txtPaymentMoney.Enabled = False
            Else
                txtMonthPriceAfter.Text = fnFormatComma(intMonthPriceAfter)
                txtMonthPriceAfter.ForeColor = Color.MediumSeaGreen
                txtPaymentMoney.Enabled = True
            End If
            If intMonthPriceAfter > 0 Then
                ' Daily difference = (new - current) / 30, rounded into an Integer, multiplied by
                ' the days left until dtpCurrentLimitDate. For example, (35,000 - 20,000) / 30 =
                ' 500 a day; 40 days gives 20,000. Fewer than 5 days, or a total under 1,000, is
                ' charged 0.
                Dim intMonthPriceDiff As Integer = (intMonthPriceAfter - intMonthPrice) / 30
                Dim intDateDiff As Integer = DateDiff(DateInterval.Day, dtpCalDate, dtpCurrentLimitDate)
                Dim intCalPayPrice As Integer = 0
                If intDateDiff < 5 Or (intMonthPriceDiff * intDateDiff) < 1000 Then
                    intCalPayPrice = 0
                Else
                    intCalPayPrice = intMonthPriceDiff * intDateDiff
                End If
                ' Long remaining periods get a multiplier: 0.5 from 1,088 days, 0.6 from 723 and
                ' 0.7 from 358. For example, 400 days × 500 = 200,000, times 0.7 gives 140,000.
                If intDateDiff >= 1088 Then
                    intCalPayPrice = intCalPayPrice * 0.5
                ElseIf intDateDiff >= 723 Then
                    intCalPayPrice = intCalPayPrice * 0.6
                ElseIf intDateDiff >= 358 Then
                    intCalPayPrice = intCalPayPrice * 0.7
                End If
                ' An extra 0.8 applies to periods of 358 days or more only while the server date
                ' is before a fixed cutoff; the string is converted to a Date for the comparison.
                If intDateDiff >= 358 And dtpNowDate < "2023-06-01" Then
                    intCalPayPrice = intCalPayPrice * 0.8
                End If
                ' Rounds up to the next 100, e.g. 14,050 becomes 14,100.
                intCalPayPrice = Math.Ceiling((intCalPayPrice / 100)) * 100
                txtPaymentMoney.SetMoneyValue = intCalPayPrice
                ' Shows the user the same formula: the price difference over 30, times the days
                ' between the period end and the start date.
                txtPriceGuide.Text = String.Format("(변경 {0} - 현재 {1} = {2}원) ÷ 30 × (기간 {3} - 현재 {4} = {5}일)", fnFormatComma(intMonthPriceAfter), fnFormatComma(intMonthPrice), fnFormatComma(intMonthPriceAfter - intMonthPrice), dtpCurrentLimitDate.ToString("yyyy-MM-dd"), dtpCalDate.ToString("yyyy-MM-dd"), intDateDiff)
            Else
                ' With no positive new price there is nothing to charge, so the payment is 0 and
                ' the guide is cleared.
                txtPaymentMoney.SetMoneyValue = 0
                txtPriceGuide.Text = ""
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try

    End Sub
End Class
