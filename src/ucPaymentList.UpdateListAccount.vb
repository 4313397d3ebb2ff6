' Fills the payment-account screen with a ledger of account entries and a side list of grouped
' statistics. The one method runs four stored procedures through DBCONN in a fixed order, reusing
' the shared dt field for each result set. It reads its filters from the form's combos,
' checkboxes, radio option, date picker and keyword box. Counters gathered while the ledger rows
' are built feed the income/expense, payment-method and receipt sections written at the end, so
' those sections must stay after the ledger loop. Both lists are wrapped in BeginUpdate/EndUpdate,
' and errors go to FUNC_COMMON.fnErrorReport.
Imports RiverControl

Partial Public Class ucPaymentList
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds lvPaymentAccount and lvPaymentAccountStatus on each call, clearing their items
    ''' before anything is added. The wait cursor set first is put back in Finally.
    ''' </summary>
    Private Sub UpdateList_Account()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The first query only seeds BuyPriceSum. It is filtered by user and start date alone,
            ' so the combo, checkbox, keyword and end-date filters do not affect the seed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT_SUM",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@StartDate", dtpAccountDate.fnGetStartDate)
                                            )

            ' Two running balances are kept. SellPriceSum starts at zero and grows from
            ' carry-forward rows and entries, while BuyPriceSum starts from the DealSum returned
            ' above. Example: a seed of 50,000 and a carry-forward of 10,000 give 10,000 / 50,000;
            ' an income of 3,000 makes 13,000 / 53,000; an expense of 2,000 then makes 11,000 /
            ' 51,000.
            Dim SellPriceSum As Long = 0
            Dim BuyPriceSum As Long = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each row assigns rather than adds, so the seed is the DealSum of the last
                    ' returned row. With no rows BuyPriceSum stays 0.
                    BuyPriceSum = dr("DealSum")
                Next
            End If

            ' dt is overwritten here, so the seed result is no longer reachable. The checkboxes
            ' become the numeric DealDiv and StockDiv codes. rsAccountDateDiv picks the date pair:
            ' checked sends the picker range as sell dates and DBNull as pay dates, unchecked does
            ' the reverse. IIf evaluates both branches and returns Object, so both picker getters
            ' run either way and DBNull.Value passes through.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT_LIST_V5",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@DealDiv", IIf(chkViewPaymentTF.Checked, 2, 0)),
                                            New SqlClient.SqlParameter("@StockDiv", IIf(chkViewStockTF.Checked, 3, 0)),
                                            New SqlClient.SqlParameter("@AccountDiv", RcCode.fnGetComboValue(cboAccountDiv)),
                                            New SqlClient.SqlParameter("@AccountDivKey", RcCode.fnGetComboValue(cboAccountDivName)),
                                            New SqlClient.SqlParameter("@AgentKey", RcCode.fnGetComboValue(cboAgentDiv)),
                                            New SqlClient.SqlParameter("@SellStartDate", IIf(rsAccountDateDiv.Checked, dtpAccountDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@SellEndDate", IIf(rsAccountDateDiv.Checked, dtpAccountDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@PayStartDate", IIf(rsAccountDateDiv.Checked, DBNull.Value, dtpAccountDate.fnGetStartDate)),
                                            New SqlClient.SqlParameter("@PayEndDate", IIf(rsAccountDateDiv.Checked, DBNull.Value, dtpAccountDate.fnGetEndDate)),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtAccountKeyword.Text.Replace("%", ""))
                                            )

            ' Repainting is suspended while items are added. The matching EndUpdate sits in
            ' Finally so the list repaints even when a query or conversion throws.
            lvPaymentAccount.BeginUpdate()
            lvPaymentAccount.Items.Clear()

            Dim strBuyMethod As String
            Dim lvHList As ListViewItem
            ' These counts and sums for the statistics sections only grow inside the ledger loop.
            ' Entries hidden by the list filters are therefore absent from those totals. Sums are
            ' Long while counts are Integer.
            Dim intInputCount As Integer = 0
            Dim dblInputSum As Long = 0
            Dim intOutputCount As Integer = 0
            Dim dblOutputSum As Long = 0

            ' Receipt-document tallies are counted for every non-carry-forward entry, paid or not.
            Dim intCashReceipt As Integer = 0
            Dim intCashReceiptPrice As Long = 0
            Dim intTax As Integer = 0
            Dim intTaxPrice As Long = 0
            Dim intStatement As Integer = 0
            Dim intStatementPrice As Long = 0

            ' Payment-method tallies are counted only for paid entries. The last bucket takes any
            ' method text other than the three fixed ones.
            Dim intCash As Integer = 0
            Dim intCashPrice As Long = 0
            Dim intCard As Integer = 0
            Dim intCardPrice As Long = 0
            Dim intBank As Integer = 0
            Dim intBankPrice As Long = 0
            Dim intEtc As Integer = 0
            Dim intEtcPrice As Long = 0


            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    ' intWork is a field and is advanced once per ledger row. A report goes to
                    ' BackgroundWorker1 on the last row, or when the whole-percent value differs
                    ' from ProgressBar1's current value, which avoids a report for every row.
                    ' Example: with 200 rows the third row gives 1.5, whose floor of 1 triggers a
                    ' report only if the bar does not already show 1.
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    ' Both branches give each item its text plus sixteen subitems, with the memo
                    ' last. Column positions therefore line up between carry-forward and ordinary
                    ' rows.
                    lvHList = lvPaymentAccount.Items.Add("", 0)
                    ' With UseItemStyleForSubItems False each subitem keeps its own ForeColor,
                    ' which the income/expense and status colours below depend on.
                    lvHList.UseItemStyleForSubItems = False
                    ' The Tag holds an RcCode constructed with the source DataRow, so code reading
                    ' the item later can reach the row.
                    lvHList.Tag = New RiverControl.RcCode("", dr)

                    ' A carry-forward row is recognised by an empty AccountDivName together with
                    ' the detail text "이월금". It is counted in no statistic and only raises
                    ' SellPriceSum.
                    If dr("AccountDivName") = "" And dr("AccountDetail") = "이월금" Then
                        ' Switching back to item style lets the LightYellow background cover the
                        ' whole row.
                        lvHList.UseItemStyleForSubItems = True
                        lvHList.BackColor = Color.LightYellow
                        lvHList.ImageIndex = 5
                        lvHList.Text = RcUserLib.fnFormatDateTime(CDate(dr("AccountDate")), "yyyy-MM-dd")
                        lvHList.SubItems.Add("이월").ForeColor = Color.MediumSeaGreen
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        ' The amount goes in the sixth subitem, the column where ordinary rows
                        ' show SellPriceSum, so the carry-forward reads as an opening balance.
                        lvHList.SubItems.Add(RcUserLib.fnFormatComma(dr("Price").ToString)).ForeColor = Color.OrangeRed
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")
                        lvHList.SubItems.Add("")

                        SellPriceSum += dr("Price")
                    Else
                        ' Ordinary entries show the time to the minute, while carry-forward rows
                        ' show only the date.
                        lvHList.Text = RcUserLib.fnFormatDateTime(CDate(dr("AccountDate")), "yyyy-MM-dd HH:mm")
                        ' AccountDiv 0 is shown as expense and 1 as income. The layout assumes one
                        ' of these two, since any other value adds no cell here or in the amount
                        ' Select below.
                        Select Case CInt(dr("AccountDiv"))
                            Case 0
                                lvHList.SubItems.Add("지출").ForeColor = Color.DodgerBlue
                            Case 1
                                lvHList.SubItems.Add("수입").ForeColor = Color.OrangeRed
                        End Select
                        lvHList.SubItems.Add(dr("AccountDivName").ToString)
                        lvHList.SubItems.Add(dr("AccountDetail").ToString)

                        ' The amount goes in the income column (first) or the expense column
                        ' (second), with an empty cell in the other. Both running balances then
                        ' move by the same amount in the matching direction.
                        Select Case CInt(dr("AccountDiv"))
                            Case 0
                                lvHList.SubItems.Add("")
                                lvHList.SubItems.Add(RcUserLib.fnFormatComma(dr("Price").ToString)).ForeColor = Color.DodgerBlue
                                intOutputCount += 1
                                dblOutputSum += dr("Price")

                                SellPriceSum -= dr("Price")
                                BuyPriceSum -= dr("Price")

                            Case 1
                                lvHList.SubItems.Add(RcUserLib.fnFormatComma(dr("Price").ToString)).ForeColor = Color.OrangeRed
                                lvHList.SubItems.Add("")
                                intInputCount += 1
                                dblInputSum += dr("Price")

                                SellPriceSum += dr("Price")
                                BuyPriceSum += dr("Price")
                        End Select

                        ' Balances are written after that row's update, so each row shows totals
                        ' that include itself.
                        lvHList.SubItems.Add(RcUserLib.fnFormatComma(SellPriceSum))
                        lvHList.SubItems.Add(RcUserLib.fnFormatComma(BuyPriceSum))

                        ' For DealDiv 2 the name comes from FUNC_MEMBER.fnGetName with the member
                        ' key and AgentTitle. Any other DealDiv shows AgentTitle as is.
                        If CInt(dr("DealDiv")) = 2 Then
                            lvHList.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("AgentTitle")))
                        Else
                            lvHList.SubItems.Add(dr("AgentTitle").ToString)
                        End If

                        '납부여부
                        If dr("PayTF") Then
                            ' A paid entry fills three cells: method, bank and instalment. An
                            ' unpaid one fills the same three positions with blanks, keeping the
                            ' column count equal.
                            lvHList.SubItems.Add("○").ForeColor = Color.MediumSeaGreen

                            '결제수단
                            strBuyMethod = dr("PayMethod").ToString
                            ' Method tallies add Price for income and expense alike, so they are
                            ' not net of direction.
                            Select Case strBuyMethod
                                Case "현금"
                                    lvHList.SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                                    intCash += 1
                                    intCashPrice += CLng(dr("Price"))
                                Case "카드"
                                    lvHList.SubItems.Add("카드").ForeColor = Color.OrangeRed
                                    intCard += 1
                                    intCardPrice += CLng(dr("Price"))
                                Case "무통장"
                                    lvHList.SubItems.Add("무통장").ForeColor = Color.DodgerBlue
                                    intBank += 1
                                    intBankPrice += CLng(dr("Price"))
                                Case Else
                                    lvHList.SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet
                                    intEtc += 1
                                    intEtcPrice += CLng(dr("Price"))
                            End Select

                            '은행
                            lvHList.SubItems.Add(dr("PayBank").ToString)

                            '할부
                            If dr("PayMethod").ToString = "카드" Then
                                ' Only card payments get an instalment value. A value above 1 is
                                ' shown as months, so 3 becomes "3개월", while 0 or 1 is shown as
                                ' "일시불".
                                If CInt(dr("CreditInstall")) > 1 Then
                                    lvHList.SubItems.Add(dr("CreditInstall").ToString + "개월").ForeColor = Color.DodgerBlue
                                Else
                                    lvHList.SubItems.Add("일시불")
                                End If
                            Else
                                lvHList.SubItems.Add("")
                            End If
                        Else
                            lvHList.SubItems.Add("×").ForeColor = Color.OrangeRed
                            lvHList.SubItems.Add("")
                            lvHList.SubItems.Add("")
                            lvHList.SubItems.Add("")

                        End If

                        '영수증
                        If dr("CashReceiptTF") Then
                            ' The three document flags are checked independently, so one entry can
                            ' add to all three tallies.
                            lvHList.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                            intCashReceipt += 1
                            intCashReceiptPrice += CLng(dr("Price"))
                        Else
                            lvHList.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        '세금계산서
                        If dr("TaxTF") Then
                            lvHList.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                            intTax += 1
                            intTaxPrice += CLng(dr("Price"))
                        Else
                            lvHList.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                        '거래명세서
                        If dr("StateTF") Then
                            lvHList.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                            intStatement += 1
                            intStatementPrice += CLng(dr("Price"))
                        Else
                            lvHList.SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                    End If
                    ' This runs for both row kinds, giving every item its final memo cell.
                    lvHList.SubItems.Add(dr("EtcMemo").ToString)

                    lvHList = Nothing
                Next
            End If

            '계정별 통계
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT_LIST_ACCOUNTDIV",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@DealDiv", IIf(chkViewPaymentTF.Checked, 0, 1)),
                                            New SqlClient.SqlParameter("@AccountDiv", RcCode.fnGetComboValue(cboAccountDiv)),
                                            New SqlClient.SqlParameter("@AccountDivKey", RcCode.fnGetComboValue(cboAccountDivName)),
                                            New SqlClient.SqlParameter("@AgentKey", RcCode.fnGetComboValue(cboAgentDiv)),
                                            New SqlClient.SqlParameter("@StartDate", dtpAccountDate.fnGetStartDate),
                                            New SqlClient.SqlParameter("@EndDate", dtpAccountDate.fnGetEndDate),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtAccountKeyword.Text.Replace("%", ""))
                                            )

            ' The status list is refilled in section order: account groups, agents,
            ' income/expense, payment methods, receipts. Each section opens with a header row.
            lvPaymentAccountStatus.BeginUpdate()
            lvPaymentAccountStatus.Items.Clear()

            ' Header rows use image 3, LightYellow and bold. Because subitem styles are separate,
            ' the two empty subitems get their own BackColor to keep the band unbroken.
            lvHList = lvPaymentAccountStatus.Items.Add("", 3)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "계정별 통계"
            lvHList.BackColor = Color.LightYellow
            lvHList.Font = New Font(lvHList.Font.Name, lvHList.Font.Size, FontStyle.Bold)
            lvHList.SubItems.Add("").BackColor = Color.LightYellow
            lvHList.SubItems.Add("").BackColor = Color.LightYellow

            lvHList = Nothing

            ' These rows come from the account-group query. Unlike the ledger query, it got
            ' @StartDate/@EndDate with no sell/pay switch, and a DealDiv of 0 when
            ' chkViewPaymentTF is checked, 1 otherwise. Each row shows the group name, count and
            ' formatted sum.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    lvHList = lvPaymentAccountStatus.Items.Add("", 0)
                    lvHList.UseItemStyleForSubItems = False
                    lvHList.Tag = New RiverControl.RcCode("", dr)

                    lvHList.Text = dr("AccountDivName").ToString
                    lvHList.SubItems.Add(dr("DealCount").ToString)
                    lvHList.SubItems.Add(RcUserLib.fnFormatComma(dr("DealSum").ToString))

                Next
            End If


            '거래처별
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT_LIST_AGENTDIV",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@DealDiv", IIf(chkViewPaymentTF.Checked, 0, 1)),
                                            New SqlClient.SqlParameter("@AccountDiv", RcCode.fnGetComboValue(cboAccountDiv)),
                                            New SqlClient.SqlParameter("@AccountDivKey", RcCode.fnGetComboValue(cboAccountDivName)),
                                            New SqlClient.SqlParameter("@AgentKey", RcCode.fnGetComboValue(cboAgentDiv)),
                                            New SqlClient.SqlParameter("@SellStartDate", IIf(rsAccountDateDiv.Checked, dtpAccountDate.fnGetStartDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@SellEndDate", IIf(rsAccountDateDiv.Checked, dtpAccountDate.fnGetEndDate, DBNull.Value)),
                                            New SqlClient.SqlParameter("@PayStartDate", IIf(rsAccountDateDiv.Checked, DBNull.Value, dtpAccountDate.fnGetStartDate)),
                                            New SqlClient.SqlParameter("@PayEndDate", IIf(rsAccountDateDiv.Checked, DBNull.Value, dtpAccountDate.fnGetEndDate)),
                                            New SqlClient.SqlParameter("@SearchKeyword", txtAccountKeyword.Text.Replace("%", ""))
                                            )

            ' The agent header follows the agent query above. That query mirrors the ledger's
            ' sell/pay date switch but uses the statistics DealDiv mapping and sends no StockDiv.
            lvHList = lvPaymentAccountStatus.Items.Add("", 3)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "거래처별(판매 제외)"
            lvHList.BackColor = Color.LightYellow
            lvHList.Font = New Font(lvHList.Font.Name, lvHList.Font.Size, FontStyle.Bold)
            lvHList.SubItems.Add("").BackColor = Color.LightYellow
            lvHList.SubItems.Add("").BackColor = Color.LightYellow

            lvHList = Nothing

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    lvHList = lvPaymentAccountStatus.Items.Add("", 0)
                    lvHList.UseItemStyleForSubItems = False
                    lvHList.Tag = New RiverControl.RcCode("", dr)

                    ' An empty AgentTitle is shown as "미입력" in gray. DBNull.ToString gives an
                    ' empty string, so null titles land here too.
                    If dr("AgentTitle").ToString.Length = 0 Then
                        lvHList.Text = "미입력"
                        lvHList.ForeColor = Color.Gray
                    Else
                        lvHList.Text = dr("AgentTitle").ToString
                    End If
                    lvHList.SubItems.Add(dr("DealCount").ToString)
                    lvHList.SubItems.Add(RcUserLib.fnFormatComma(dr("DealSum").ToString))

                    lvHList = Nothing
                Next
            End If

            '거래구분별
            lvHList = lvPaymentAccountStatus.Items.Add("", 3)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "거래 구분별 통계"
            lvHList.BackColor = Color.LightYellow
            lvHList.Font = New Font(lvHList.Font.Name, lvHList.Font.Size, FontStyle.Bold)
            lvHList.SubItems.Add("").BackColor = Color.LightYellow
            lvHList.SubItems.Add("").BackColor = Color.LightYellow

            lvHList = Nothing

            ' Income and expense totals come from the ledger loop counters, not from a query, so
            ' they match the rows listed, without carry-forward rows. The Integer count is turned
            ' into text by implicit conversion in SubItems.Add.
            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "수입"
            lvHList.SubItems.Add(intInputCount)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(dblInputSum.ToString)).ForeColor = Color.OrangeRed

            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "지출"
            lvHList.SubItems.Add(intOutputCount)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(dblOutputSum.ToString)).ForeColor = Color.DodgerBlue

            '납부방법별
            lvHList = lvPaymentAccountStatus.Items.Add("", 3)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "납부 방법별 통계"
            lvHList.BackColor = Color.LightYellow
            lvHList.Font = New Font(lvHList.Font.Name, lvHList.Font.Size, FontStyle.Bold)
            lvHList.SubItems.Add("").BackColor = Color.LightYellow
            lvHList.SubItems.Add("").BackColor = Color.LightYellow

            lvHList = Nothing

            ' One row is added per payment-method bucket, in the same order as the Select above,
            ' even when its count is zero.
            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "현금"
            lvHList.SubItems.Add(intCash)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intCashPrice.ToString))

            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "카드"
            lvHList.SubItems.Add(intCard)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intCardPrice.ToString))

            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "무통장"
            lvHList.SubItems.Add(intBank)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intBankPrice.ToString))

            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "기타"
            lvHList.SubItems.Add(intEtc)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intEtcPrice.ToString))

            lvHList = lvPaymentAccountStatus.Items.Add("", 3)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "영수증 처리"
            lvHList.BackColor = Color.LightYellow
            lvHList.Font = New Font(lvHList.Font.Name, lvHList.Font.Size, FontStyle.Bold)
            lvHList.SubItems.Add("").BackColor = Color.LightYellow
            lvHList.SubItems.Add("").BackColor = Color.LightYellow

            lvHList = Nothing

            ' Each receipt row shows how many entries had the flag and the summed Price of those
            ' entries.
            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "현금영수증"
            lvHList.SubItems.Add(intCashReceipt)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intCashReceiptPrice.ToString))

            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "세금계산서"
            lvHList.SubItems.Add(intTax)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intTaxPrice.ToString))

            lvHList = lvPaymentAccountStatus.Items.Add("", 0)
            lvHList.UseItemStyleForSubItems = False
            lvHList.Text = "거래명세서"
            lvHList.SubItems.Add(intStatement)
            lvHList.SubItems.Add(RcUserLib.fnFormatComma(intStatementPrice.ToString))


        Catch ex As Exception
            ' An exception stops the rest of the rebuild, leaving the lists partly filled. The
            ' control's Text is passed as context for the report.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs for both lists whether or not the build finished, then the default
            ' cursor is restored.
            lvPaymentAccountStatus.EndUpdate()

            lvPaymentAccount.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
