' Fills the banking and study-cafe sales list views from stored-procedure result sets, turning
' each DataRow into a ListViewItem whose Tag wraps the source row. Both methods reuse the
' class-level dt table and the intWork/intWorkRate counters, and report row progress through
' BackgroundWorker1. Each method pairs BeginUpdate on its list views with EndUpdate in a Finally
' block, so redrawing and the cursor are restored whether loading succeeds or fails. The banking
' method runs three queries in sequence and builds a sectioned summary list, partly from totals
' gathered while filling the detail list.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucPaymentList
    Inherits RenriLia.uc00UserControl

#Region "은행거래 리스트를 출력한다"
    ''' <summary>
    ''' Loads banking transactions into lvPaymentBanking, then fills lvPaymentBankingStatus with
    ''' three sections: totals per account group, totals per bank, and deposit/withdrawal totals.
    ''' </summary>
    Private Sub UpdateList_Banking()

        Try
            cursor = Cursors.WaitCursor

            ' The percent sign is stripped from the keyword, so a typed "%" never reaches the
            ' procedure. The same seven parameters are sent to all three banking procedures, so
            ' the detail list and the summaries cover the same filter.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BANKING_SELECT_LIST" _
                  , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                  , New SqlParameter("@AccountDiv", cboBankingAccountDiv.fnGetSelectedKey) _
                  , New SqlParameter("@BankKey", cboBankingBank.fnGetSelectedKey) _
                  , New SqlParameter("@AccountDivKey", cboBankingAccountDivName.fnGetSelectedKey) _
                  , New SqlParameter("@StartDate", dtpBankingDate.fnGetStartDate) _
                  , New SqlParameter("@EndDate", dtpBankingDate.fnGetEndDate) _
                  , New SqlParameter("@SearchKeyword", txtBankingKeyword.Text.Replace("%", ""))
                )

            lvPaymentBanking.BeginUpdate()
            lvPaymentBanking.Items.Clear()

            '입금건수, 입금금액, 출금건수, 출금금액 집계
            Dim intCountDeposit As Integer = 0
            ' The sums are Long so that large totals over many rows do not overflow Integer. They
            ' are read only after the loop, by the transaction-type section at the end.
            Dim intSumDeposit As Long = 0
            Dim intCountWithdrawal As Integer = 0
            Dim intSumWithdrawal As Long = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' intWork is a class-level counter advanced per row and divided by this
                    ' table's row count. With 200 rows, the third row gives 3 / 200 * 100 = 1.5.
                    ' Progress is reported only when the floored rate differs from the bar's
                    ' current value, or on the last row, so most rows send no report.
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim oItem As ListViewItem = lvPaymentBanking.Items.Add("", 0)
                    ' Without turning this off, the per-subitem ForeColor set below would be
                    ' ignored and the row style used instead.
                    oItem.UseItemStyleForSubItems = False

                    ' The source row is kept in the Tag, so other handlers can reach the full
                    ' record from a selected item.
                    oItem.Tag = New RiverControl.RcCode("", dr)

                    oItem.Text = RcUserLib.fnFormatDateTime(dr("BankingDate"), "yyyy-MM-dd HH:mm:ss")
                    oItem.SubItems.Add(dr("BankName").ToString)
                    oItem.SubItems.Add(dr("AccountDivName").ToString)
                    oItem.SubItems.Add(dr("BankingDetail").ToString)

                    ' Any row whose PriceIn is not positive is treated as a withdrawal. For
                    ' example, PriceIn 0 and PriceOut 50000 adds 1 to the withdrawal count and
                    ' 50000 to the withdrawal sum. One of the two amount columns is always left
                    ' blank so the later columns stay aligned.
                    If dr("PriceIn") > 0 Then
                        '입금금액
                        oItem.SubItems.Add(RcUserLib.fnFormatComma(dr("PriceIn").ToString)).ForeColor = Color.OrangeRed
                        oItem.SubItems.Add("")
                        '입금건수 증가
                        intCountDeposit += 1
                        intSumDeposit += dr("PriceIn")
                    Else
                        '출금금액
                        oItem.SubItems.Add("")
                        oItem.SubItems.Add(RcUserLib.fnFormatComma(dr("PriceOut").ToString)).ForeColor = Color.DodgerBlue
                        '출금건수 증가
                        intCountWithdrawal += 1
                        intSumWithdrawal += dr("PriceOut")
                    End If
                    oItem.SubItems.Add(RcUserLib.fnFormatComma(dr("PriceBalance").ToString))
                    oItem.SubItems.Add(dr("BankingUserName").ToString)
                    oItem.SubItems.Add(dr("BankingMemo").ToString)
                    oItem.SubItems.Add(dr("EtcMemo").ToString)


                    oItem = Nothing
                Next

            End If

            '은행거래 조회 _ 계좌그룹별 집계
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BANKING_SELECT_LIST_ACCOUNTDIV" _
                  , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                  , New SqlParameter("@AccountDiv", cboBankingAccountDiv.fnGetSelectedKey) _
                  , New SqlParameter("@BankKey", cboBankingBank.fnGetSelectedKey) _
                  , New SqlParameter("@AccountDivKey", cboBankingAccountDivName.fnGetSelectedKey) _
                  , New SqlParameter("@StartDate", dtpBankingDate.fnGetStartDate) _
                  , New SqlParameter("@EndDate", dtpBankingDate.fnGetEndDate) _
                  , New SqlParameter("@SearchKeyword", txtBankingKeyword.Text.Replace("%", ""))
                )

            ' A single Clear serves all three summary sections. The bank section and the
            ' transaction-type section below append to the same list rather than replacing it.
            lvPaymentBankingStatus.BeginUpdate()
            lvPaymentBankingStatus.Items.Clear()
            ' Section headers use image index 3, a bold font and a light yellow background on the
            ' item and both subitems. Data rows use image 0, which sets headers apart.
            Dim oItem2 As ListViewItem = lvPaymentBankingStatus.Items.Add("", 3)
            oItem2.UseItemStyleForSubItems = False
            oItem2.Text = "계정별 통계"
            oItem2.BackColor = Color.LightYellow
            oItem2.Font = New Font(oItem2.Font.Name, oItem2.Font.Size, FontStyle.Bold)
            oItem2.SubItems.Add("").BackColor = Color.LightYellow
            oItem2.SubItems.Add("").BackColor = Color.LightYellow
            oItem2 = Nothing

            ' Each account-group row shows the group name, the deal count and the comma-formatted
            ' deal sum, in the same three columns as the header.
            If dt.Rows.Count > 0 Then
                For Each dr2 As DataRow In dt.Rows

                    Dim oItem_status As ListViewItem = lvPaymentBankingStatus.Items.Add("", 0)
                    oItem_status.UseItemStyleForSubItems = False

                    oItem_status.Tag = New RiverControl.RcCode("", dr2)
                    oItem_status.Text = dr2("AccountDivName").ToString()
                    oItem_status.SubItems.Add(dr2("DealCount").ToString())
                    oItem_status.SubItems.Add(RcUserLib.fnFormatComma(dr2("DealSum").ToString()))

                Next
            End If

            '은행거래 조회 _ 은행별 집계
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BANKING_SELECT_LIST_BANK" _
                    , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                    , New SqlParameter("@AccountDiv", cboBankingAccountDiv.fnGetSelectedKey) _
                    , New SqlParameter("@BankKey", cboBankingBank.fnGetSelectedKey) _
                    , New SqlParameter("@AccountDivKey", cboBankingAccountDivName.fnGetSelectedKey) _
                    , New SqlParameter("@StartDate", dtpBankingDate.fnGetStartDate) _
                    , New SqlParameter("@EndDate", dtpBankingDate.fnGetEndDate) _
                    , New SqlParameter("@SearchKeyword", txtBankingKeyword.Text.Replace("%", ""))
                )

            ' The bank section header is added directly after the account-group rows, so its
            ' position depends on that loop having finished.
            Dim oItem3 As ListViewItem = lvPaymentBankingStatus.Items.Add("", 3)
            oItem3.UseItemStyleForSubItems = False
            oItem3.Text = "은행별"
            oItem3.BackColor = Color.LightYellow
            oItem3.Font = New Font(oItem3.Font.Name, oItem3.Font.Size, FontStyle.Bold)
            oItem3.SubItems.Add("").BackColor = Color.LightYellow
            oItem3.SubItems.Add("").BackColor = Color.LightYellow
            oItem3 = Nothing

            If dt.Rows.Count > 0 Then
                For Each dr3 As DataRow In dt.Rows

                    Dim oItem_status As ListViewItem = lvPaymentBankingStatus.Items.Add("", 0)
                    oItem_status.UseItemStyleForSubItems = False

                    oItem_status.Tag = New RiverControl.RcCode("", dr3)
                    oItem_status.Text = dr3("BankName").ToString()
                    oItem_status.SubItems.Add(dr3("DealCount").ToString())
                    oItem_status.SubItems.Add(RcUserLib.fnFormatComma(dr3("DealSum").ToString()))

                Next
            End If

            '은행거래 조회 _ 거래 구분별 집계
            Dim oItem4 As ListViewItem = lvPaymentBankingStatus.Items.Add("", 3)
            oItem4.UseItemStyleForSubItems = False
            oItem4.Text = "거래 구분별 통계"
            oItem4.BackColor = Color.LightYellow
            oItem4.Font = New Font(oItem4.Font.Name, oItem4.Font.Size, FontStyle.Bold)
            oItem4.SubItems.Add("").BackColor = Color.LightYellow
            oItem4.SubItems.Add("").BackColor = Color.LightYellow
            oItem4 = Nothing

            ' These two rows use intCountDeposit, intSumDeposit, intCountWithdrawal and
            ' intSumWithdrawal from the detail loop rather than a query. This is why this section
            ' must come after that loop. When the first query returns no rows, both show zero
            ' counts and sums.
            Dim oItempa1 As ListViewItem = lvPaymentBankingStatus.Items.Add("", 0)
            oItempa1.UseItemStyleForSubItems = False
            oItempa1.Text = "입금"
            oItempa1.SubItems.Add(intCountDeposit)
            oItempa1.SubItems.Add(RcUserLib.fnFormatComma(intSumDeposit.ToString)).ForeColor = Color.OrangeRed
            Dim oItempa2 As ListViewItem = lvPaymentBankingStatus.Items.Add("", 0)
            oItempa2.UseItemStyleForSubItems = False
            oItempa2.Text = "출금"
            oItempa2.SubItems.Add(intCountWithdrawal)
            oItempa2.SubItems.Add(RcUserLib.fnFormatComma(intSumWithdrawal.ToString)).ForeColor = Color.DodgerBlue

        Catch ex As Exception
            ' Errors from any of the three queries or from list building are passed to the shared
            ' error reporter rather than rethrown, so the method returns normally with whatever
            ' rows were already added.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Both list views are released here because both had BeginUpdate called in the Try
            ' block.
            lvPaymentBankingStatus.EndUpdate()
            lvPaymentBanking.EndUpdate()
            cursor = Cursors.Default
        End Try

    End Sub
#End Region

#Region "매출 .. 스터디카페 입퇴실 및 방사용 리스트를 출력한다"
    ''' <summary>
    ''' Loads study-cafe entry/exit and room-use records into lvPaymentInstallSale, filtered by
    ''' room, date range and keyword.
    ''' </summary>
    Private Sub UpdateList_InstallSale()

        Try
            cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_INSTALLSALE_SELECT" _
                  , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                  , New SqlParameter("@RoomKey", cboInstallRoomKey.fnGetSelectedKey) _
                  , New SqlParameter("@StartDate", dtpInstallDate.fnGetStartDate) _
                  , New SqlParameter("@EndDate", dtpInstallDate.fnGetEndDate) _
                  , New SqlParameter("@SearchKeyword", txtInstallKeyword.Text.Replace("%", ""))
                )

            lvPaymentInstallSale.BeginUpdate()
            lvPaymentInstallSale.Items.Clear()

            ' Declared outside the loop and reassigned on every row that has an attendance key
            ' before it is used, so no unit carries over between such rows.
            Dim sPrintUnitName As String = ""

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Progress reporting follows the same rule as the banking list, using the same
                    ' shared intWork counter.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim oItem As ListViewItem = lvPaymentInstallSale.Items.Add("", 0)
                    oItem.UseItemStyleForSubItems = False

                    oItem.Tag = New RiverControl.RcCode("", dr)
                    oItem.Text = RcUserLib.fnFormatDateTime(dr("StartDate"), "yyyy-MM-dd HH:mm")
                    oItem.SubItems.Add(RcUserLib.fnFormatDateTime(dr("EndDate"), "yyyy-MM-dd HH:mm"))

                    ' Both minute columns add the "분" suffix to the raw number. UseMinute is drawn
                    ' in blue.
                    oItem.SubItems.Add(dr("StopMinute").ToString & "분")
                    oItem.SubItems.Add(dr("UseMinute").ToString & "분").ForeColor = Color.DodgerBlue
                    oItem.SubItems.Add(dr("MemberNo").ToString)

                    ' A non-empty MemberName is resolved through fnGetName and shown grey when
                    ' MemberKey is -1, otherwise black. An empty name shows the grey "(모름)"
                    ' placeholder. Either way the row gets exactly one name column.
                    If dr("MemberName").ToString.Length > 0 Then
                        Dim nameSubItem As ListViewItem.ListViewSubItem = oItem.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")))
                        nameSubItem.ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        oItem.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    oItem.SubItems.Add(dr("NickName").ToString)

                    ' Mobile2 is shown only when Mobile1 is empty. Masking follows the
                    ' VARS_MOBILE_MASK_LIST_TF menu setting.
                    If dr("Mobile1").ToString.Length > 0 Then
                        oItem.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    Else
                        oItem.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    End If

                    ' A positive TransactionKey fills the payment type and amount. Otherwise two
                    ' blanks keep the later columns aligned.
                    If CInt(dr("TransactionKey")) > 0 Then
                        '결제구분,금액
                        oItem.SubItems.Add(dr("TransactionTitle").ToString)
                        oItem.SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed
                    Else
                        oItem.SubItems.Add("")
                        oItem.SubItems.Add("")
                    End If

                    ' A positive AttendKey fills product, used amount and remaining amount.
                    ' LimitMinuteTF picks the unit, so a UseCount of 90 with LimitMinuteTF true is
                    ' shown as the formatted 90 followed by "분", and with false it is followed by
                    ' "시간".
                    If CInt(dr("AttendKey")) > 0 Then
                        oItem.SubItems.Add(dr("ProductName").ToString)
                        If CBool(dr("LimitMinuteTF")) Then
                            sPrintUnitName = "분"
                        Else
                            sPrintUnitName = "시간"
                        End If
                        oItem.SubItems.Add(RcUserLib.fnFormatComma(dr("UseCount").ToString) + sPrintUnitName).ForeColor = Color.OrangeRed
                        oItem.SubItems.Add(RcUserLib.fnFormatComma(dr("RemainTime").ToString) + sPrintUnitName)
                    Else
                        ' Three blanks stand in for product, used amount and remaining amount,
                        ' matching the three columns of the other branch.
                        oItem.SubItems.Add("")
                        oItem.SubItems.Add("")
                        oItem.SubItems.Add("")
                    End If

                    oItem.SubItems.Add(dr("ReserveRoomName").ToString)
                    oItem.SubItems.Add(dr("EtcMemo").ToString)
                    oItem = Nothing
                Next

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs on both the normal path and the error path, so the list always
            ' redraws.
            lvPaymentInstallSale.EndUpdate()
            cursor = Cursors.Default
        End Try

    End Sub
#End Region


End Class
