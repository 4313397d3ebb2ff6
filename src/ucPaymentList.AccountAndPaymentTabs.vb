' Handles the buttons and list events for the accounting, sales and tax-export parts of a payment
' list control. Most handlers check the current selection, ask for confirmation, run a stored
' procedure or helper, and then call update_list to redraw. The handlers share the class fields
' intAccountKey, intMemberKey and intPaymentKey, which hold the keys of the selected rows. The
' delete paths set these keys to zero afterwards, so a stale key cannot reach the next action.
' List items carry RcCode objects in their Tag, from which the deal type, agent key and record
' keys are read.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Deletes the selected account row, branching on its DealDiv value. A value of 1 calls the
    ''' account delete procedure and writes a work log entry. A value of 2 goes through the member
    ''' payment removal helper after a points warning, and 3 goes through the stock removal helper.
    ''' Any other value deletes nothing but still clears the keys and refreshes the list.
    ''' </summary>
    Private Sub btnAccountRemove_Click(sender As Object, e As EventArgs) Handles btnAccountRemove.Click
        ' A zero key or an empty selection stops here, which also keeps SelectedItems(0) below
        ' from failing on an empty list.
        If intAccountKey = 0 Or lvPaymentAccount.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 거래 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try

            Dim intDealDiv As Integer = RcCode.fnCtype(lvPaymentAccount.SelectedItems(0).Tag).fnCodeRow("DealDiv")
            ' Every branch asks for a final Yes/No, and a No exits before the keys are cleared, so
            ' the selection survives a cancel.
            If intDealDiv = 1 Then
                '회계
                If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
                '회계 내역 삭제
                fnGetExecProcScalar(SV_MAIN, "CS_ACCOUNT_DELETE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                          New SqlParameter("@AccountKey", intAccountKey))
                '작업로그
                fnAddWorking(WORK_DELETE, "일반 회계 내역 삭제", 0, 0, 0, 0, False)
            ElseIf intDealDiv = 2 Then
                '판매
                If ShowMsg("판매시 적립된 포인트는 별도로 삭제를 하여야합니다." & vbCrLf &
                         "계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
                If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf &
                           "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

                If fnMemberPaymentRemove(intMemberKey, intAccountKey) Then

                End If
            ElseIf intDealDiv = 3 Then
                '입출고

                If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf &
                           "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

                fnAccountStockRemove(intAccountKey, True)
            End If


            ' Clearing both keys after any branch means a repeat click without a new selection
            ' hits the zero-key guard instead of targeting the removed record.
            intMemberKey = 0
            intAccountKey = 0

            update_list()

        Catch ex As Exception
            ' On an exception the keys are not cleared and the list is not refreshed, so the same
            ' row stays selected for another try.
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the agent detail form for the selected account row's AgentKey. Rows whose AgentKey is
    ''' 0 have no agent and are refused before the form is built.
    ''' </summary>
    Private Sub btnAgentDetail_Click(sender As Object, e As EventArgs) Handles btnAgentDetail.Click
        If intAccountKey = 0 Or lvPaymentAccount.SelectedItems.Count = 0 Then
            ShowMsg("거래 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If CInt(RcCode.fnCtype(lvPaymentAccount.SelectedItems(0).Tag).fnCodeRow("AgentKey")) = 0 Then
            ShowMsg("거래처 정보가 없는 거래 내역입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmAgentAdd(CInt(RcCode.fnCtype(lvPaymentAccount.SelectedItems(0).Tag).fnCodeRow("AgentKey")))
            ' The dialog is modal and no refresh follows, so agent changes show in this list only
            ' on the next update_list.
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Carries an amount forward by inserting a system account entry dated on the first day of the
    ''' month after the search period ends. It then widens the search range so the new entry
    ''' appears.
    ''' </summary>
    Private Sub btnPriceOver_Click(sender As Object, e As EventArgs) Handles btnPriceOver.Click
        If lvPaymentAccount.Items.Count = 0 Then
            ShowMsg("이월할 내역이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intPriceOver As Integer = 0
            Dim dtePayDate As Date = Now
            ' The amount is the text in the seventh column (index 6) of the last listed row,
            ' turned into an integer by fnFormatInteger. The list order therefore decides which
            ' row's value is carried.
            intPriceOver = RcUserLib.fnFormatInteger(lvPaymentAccount.Items(lvPaymentAccount.Items.Count - 1).SubItems(6).Text)

            Dim dteLastDay As Date = dtpAccountDate.fnGetEndDate
            ' Adding one month and then formatting with a fixed day "01" keeps only the year and
            ' month. For example, an end date of the 31st of March becomes the 30th of April and
            ' then the 1st of April at midnight. The string is converted back to Date on
            ' assignment.
            dteLastDay = dteLastDay.AddMonths(1)
            dtePayDate = dteLastDay.ToString("yyyy-MM-01 00:00:00")

            If ShowMsg(RcUserLib.fnFormatComma(intPriceOver) & "원을 이월하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
            If ShowMsg("이월 금액은 조회기간의 다음달 1일인 " & dtePayDate.ToString("yyyy-MM-dd") & _
                       "에 내역이 생성됩니다.날짜 변경을 원할 경우 생성 후 해당 내역을 수정하시면 됩니다." &
                       " 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

            '회계처리
            fnGetExecProcScalar(SV_MAIN, "CS_ACCOUNT_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@AccountKey", 0),
                                                        New SqlParameter("@AccountDiv", True),
                                                        New SqlParameter("@AccountDivKey", 0),
                                                        New SqlParameter("@AccountDetail", "이월금"),
                                                        New SqlParameter("@Price", intPriceOver),
                                                        New SqlParameter("@AgentKey", 0),
                                                        New SqlParameter("@PayTF", True),
                                                        New SqlParameter("@AccountDate", dtePayDate),
                                                        New SqlParameter("@EtcMemo", "시스템 이월")
                               )

            '작업로그
            fnAddWorking(WORK_RUN, "잔액 이월", 0, 0, 0, 0, False)

            ' After this message the search end date is moved to the new entry's date before
            ' refreshing, so the inserted row falls inside the listed period.
            ShowMsg("잔액 이월이 완료되었습니다.", MsgBoxStyle.Exclamation)

            '리스트 업데이트
            dtpAccountDate.fnSetEndDate = dtePayDate
            update_list()
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the balance adjustment dialog and refreshes only when it returns OK, so a cancelled
    ''' dialog leaves the list untouched.
    ''' </summary>
    Private Sub btnPriceBalance_Click(sender As Object, e As EventArgs) Handles btnPriceBalance.Click
        Try
            Dim frm As New frnAccountBalanceModify
            If frm.ShowDialog() = DialogResult.OK Then
                update_list()
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a spreadsheet for bulk tax-invoice sending. Company info fills the supplier columns,
    ''' and each account row fills the buyer, amount and item columns. The filled lvTax list view is
    ''' then exported.
    ''' </summary>
    Private Sub btnStockTaxExcel_Click(sender As Object, e As EventArgs) Handles btnStockTaxExcel.Click
        If ShowMsg("홈택스의 세금계산서 일괄 전송용(100건 미만) 엑셀 파일을 생성합니다." &
                   " 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try
            ' The wait cursor is set back to the default in Finally, so it is restored on errors
            ' too.
            Me.Cursor = Cursors.WaitCursor

            '회사정보
            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_COMPANYINFO_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            ' dt is shared state outside this method and is reused for both queries. The supplier
            ' values must be copied into these strings before the second query replaces the table.
            Dim strTaxBizName As String = ""        '공급자 사업자 상호
            Dim strTaxOwnerName As String = ""      '공급자 대표명
            Dim strTaxBizNum As String = ""         '공급자 사업자 번호
            Dim strTaxBizAddr As String = ""        '공급자 사업자 주소
            Dim strTaxBizType As String = ""        '공급자 업태
            Dim strTaxBizItem As String = ""        '공급자 종목
            Dim strTaxBizEmail As String = ""       '공급자 이메일주소
            If dt.Rows.Count > 0 Then
                ' With several company rows, each pass overwrites the strings, so the last row's
                ' values win. With no rows, every supplier field stays empty.
                For Each dr As DataRow In dt.Rows
                    strTaxBizName = dr("CompanyTitle")
                    strTaxOwnerName = dr("OwnerName")
                    strTaxBizNum = dr("BusinessNum")
                    strTaxBizAddr = dr("CompanyAddress")
                    strTaxBizType = dr("BusinessType")
                    strTaxBizItem = dr("BusinessItem")
                    strTaxBizEmail = dr("eSeroEmail")
                Next
            End If

            '거래내역
            dt = fnGetExecProcSelect(SV_MAIN, "CS_ACCOUNT_SELECT_LIST_V5", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                     New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                     New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@DealDiv", IIf(chkViewPaymentTF.Checked, 2, 0)),
                                     New SqlParameter("@StockDiv", IIf(chkViewStockTF.Checked, 3, 0)),
                                     New SqlParameter("@AccountDiv", 1),
                                     New SqlParameter("@TaxTF", 0),
                                     New SqlParameter("@AccountDivKey", RcCode.fnGetComboValue(cboAccountDivName)),
                                     New SqlParameter("@AgentKey", RcCode.fnGetComboValue(cboAgentDiv)),
                                     New SqlParameter("@StartDate", dtpAccountDate.fnGetStartDate),
                                     New SqlParameter("@EndDate", dtpAccountDate.fnGetEndDate),
                                     New SqlParameter("@SearchKeyword", txtAccountKeyword.Text.Replace("%", ""))
                           )
            ' BeginUpdate is paired with EndUpdate in Finally, so the list redraws once and is
            ' unlocked even if filling throws.
            lvTax.BeginUpdate()
            lvTax.Items.Clear()
            Dim intRowMax As Integer = 0
            Dim intColMax As Integer = 0
            ' Five blank rows come before the data rows, each padded with an empty subitem for
            ' every column after the first. Data therefore starts on the sixth row of the output.
            For intRowMax = 1 To 5
                With lvTax.Items.Add("", 0)
                    For intColMax = 1 To lvTax.Columns.Count - 1
                        .SubItems.Add("")
                    Next
                End With
            Next

            ' Each returned row becomes one output row. Its subitems must stay in the column order
            ' of lvTax, and adding or removing any Add call shifts every later column.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvTax.Items.Add("", 0)
                        .Text = "01"    '01 고정값
                        ' The creation date is today's date, not the transaction date. The
                        ' transaction's day of the month goes in a later column.
                        .SubItems.Add(Now.ToString("yyyyMMdd"))     '작성일자
                        .SubItems.Add(strTaxBizNum.Replace("-", ""))        '공급자 사업자 번호
                        .SubItems.Add("")       '공급자 종사업장 번호
                        .SubItems.Add(strTaxBizName)        '공급자 사업자 상호
                        .SubItems.Add(strTaxOwnerName)      '공급자 대표명
                        .SubItems.Add(strTaxBizAddr)        '공급사 사업장 주소
                        .SubItems.Add(strTaxBizType)        '공급사 업태
                        .SubItems.Add(strTaxBizItem)        '공급사 종목
                        .SubItems.Add(strTaxBizEmail)        '공급사 이메일
                        ' Dashes are stripped from business numbers on both the supplier and buyer
                        ' sides, so only the digits reach the file.
                        .SubItems.Add(dr("BusinessNum").ToString.Replace("-", ""))      '공급받는자 사업자 번호
                        .SubItems.Add("")       '공급받는자 종사업장 번호
                        .SubItems.Add(dr("CompanyTitle").ToString)      '공급받는자 사업자 상호
                        .SubItems.Add(dr("OwnerName").ToString)     '공급받는자 대표명
                        .SubItems.Add(dr("CompanyAddress").ToString)        '공급받는자 사업장 주소
                        .SubItems.Add(dr("BusinessType").ToString)        '공급받는자 업태
                        .SubItems.Add(dr("BusinessItem").ToString)        '공급받는자 종목
                        .SubItems.Add(dr("eSeroEmail").ToString)        '공급받는자 이메일
                        .SubItems.Add("")
                        ' The supply value is the total minus VAT; for example, Price 11000 and
                        ' PriceVat 1000 give 10000. The same pair is written again for the item
                        ' line below.
                        .SubItems.Add((dr("Price") - dr("PriceVat")).ToString)     '공급가액
                        .SubItems.Add(dr("PriceVat").ToString)      '세액
                        .SubItems.Add("")   '비고
                        ' Only the two-digit day of PayDate is written; the year and month are
                        ' dropped.
                        .SubItems.Add(CType(dr("PayDate"), Date).ToString("dd"))
                        .SubItems.Add(dr("AccountDetail").ToString)
                        .SubItems.Add(dr("UnitName").ToString)
                        .SubItems.Add(dr("StockCount").ToString)
                        .SubItems.Add(dr("PriceOne").ToString)      '단가
                        .SubItems.Add((dr("Price") - dr("PriceVat")).ToString)
                        .SubItems.Add(dr("PriceVat").ToString)      '세액
                        .SubItems.Add("")   '비고
                        ' These empty subitems fill the item columns in between, keeping the final
                        ' flag in its fixed position.
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        .SubItems.Add("")
                        ' The last column is "02" when PayTF is true and "01" otherwise.
                        If dr("PayTF") Then
                            .SubItems.Add("02")
                        Else
                            .SubItems.Add("01")
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
            ' Exit Sub skips the export below, but Finally still runs first to end the update and
            ' reset the cursor.
            Exit Sub
        Finally
            lvTax.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
        ' This runs after Finally, and only when no error was reported above.
        ' With no matching rows, the file holds only the five blank rows.
        RcExcel.fnExcelOutputNonCSV(lvTax, "일반회계_홈택스용", True, True, True)
    End Sub

    ''' <summary>
    ''' Marks the selected account rows as having their tax invoice issued. It makes one stored
    ''' procedure call per row and refreshes once at the end.
    ''' </summary>
    Private Sub btnStockTaxPub_Click(sender As Object, e As EventArgs) Handles btnStockTaxPub.Click
        '세금계산서 발행완료처리
        If lvPaymentAccount.SelectedItems.Count = 0 Then
            ShowMsg("계산서 발행 완료할 거래를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            For Each lv As ListViewItem In lvPaymentAccount.SelectedItems
                ' Items whose Tag is a String are skipped, and only items carrying other Tag
                ' objects are cast through RcCode.fnCtype.
                If lv.Tag.GetType.ToString <> "System.String" Then
                    ' The result of the select call is not used. An exception on one row stops the
                    ' loop, leaving earlier rows updated and skipping the refresh.
                    fnGetExecProcSelect(SV_MAIN, "CS_ACCOUNT_UPDATE_TAX", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@AccountKey", CInt(RcCode.fnCtype(lv.Tag).fnCode("AccountKey"))),
                                        New SqlParameter("@DealDiv", CInt(RcCode.fnCtype(lv.Tag).fnCode("DealDiv")))
                                        )
                End If
            Next
            update_list()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnAccountExcel_Click(sender As Object, e As EventArgs) Handles btnAccountExcel.Click
        ' The export uses the configured code page, and the work log entry is written only after
        ' the export call returns.
        RcExcel.fnExcelOutput(lvPaymentAccount, "일반회계현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        '작업로그
        fnAddWorking(WORK_RUN, "일반 회계 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Prints the account list with a subtitle built from the selected filter combos and the item
    ''' count.
    ''' </summary>
    Private Sub btnPrintAccount_Click(sender As Object, e As EventArgs) Handles btnPrintAccount.Click
        Dim strPrintTitle As String = ""
        If cboAccountDiv.fnGetSelectedText.Length > 0 Then strPrintTitle &= cboAccountDiv.fnGetSelectedText & " / "
        If cboAccountDivName.fnGetSelectedText.Length > 0 Then strPrintTitle &= cboAccountDivName.fnGetSelectedText & " / "
        If cboAgentDiv.fnGetSelectedText.Length > 0 Then strPrintTitle &= cboAgentDiv.fnGetSelectedText & " / "
        ' Each non-empty combo text is joined with " / ", then trimmed. For example, "A / B / "
        ' becomes "A / B /" after Trim and "A / B " after TrimEnd. With nothing selected the
        ' subtitle stays empty.
        strPrintTitle = strPrintTitle.Trim.TrimEnd("/"c)
        Dim prtDoc As New RcPrintV2(lvPaymentAccount, "일반회계현황",
                                    dtpAccountDate.fnGetPrintDate,
                                    strPrintTitle,
                                    "",
                                    lvPaymentAccount.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, True)
        prtDoc.sbPrintDocument()
    End Sub

    ''' <summary>
    ''' Uses the same subtitle logic but prints lvPaymentAccountStatus, with no count text and the
    ''' last constructor flag set to False.
    ''' </summary>
    Private Sub btnPrintAccount2_Click(sender As Object, e As EventArgs) Handles btnPrintAccountRight.Click
        Dim strPrintTitle As String = ""
        If cboAccountDiv.fnGetSelectedText.Length > 0 Then strPrintTitle &= cboAccountDiv.fnGetSelectedText & " / "
        If cboAccountDivName.fnGetSelectedText.Length > 0 Then strPrintTitle &= cboAccountDivName.fnGetSelectedText & " / "
        If cboAgentDiv.fnGetSelectedText.Length > 0 Then strPrintTitle &= cboAgentDiv.fnGetSelectedText & " / "
        strPrintTitle = strPrintTitle.Trim.TrimEnd("/"c)
        Dim prtDoc As New RcPrintV2(lvPaymentAccountStatus, "일반회계현황",
                                    dtpAccountDate.fnGetPrintDate,
                                    strPrintTitle,
                                    "",
                                    "", VARS_LOGIN_COMPANY_TITLE, False)
        prtDoc.sbPrintDocument()
    End Sub

    ''' <summary>
    ''' The date change, refresh button, keyword Enter and search click all just reload through
    ''' update_list.
    ''' </summary>
    Private Sub dtpPaymentDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPaymentDate.DateValueChanged
        update_list()
    End Sub

    Private Sub btnPaymentRefresh_Click(sender As Object, e As EventArgs) Handles btnPaymentRefresh.Click
        update_list()
    End Sub

    Private Sub txtPayKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtPayKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub txtPaySearch_Click(sender As Object, e As EventArgs) Handles txtPaySearch.Click
        update_list()
    End Sub

    Private Sub btnMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMemberPopup.Click
        ' Passes the parent form and the current intMemberKey, which may be zero when nothing is
        ' selected.
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

#Region "판매내역 수정 삭제"
    Private Sub btnPaymentModify_Click(sender As Object, e As EventArgs) Handles btnPaymentModify.Click
        sbMemberPaymentModify()
    End Sub

    ''' <summary>
    ''' Double-clicking the sales list takes the same path as the modify button.
    ''' </summary>
    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentPaymentList.DoubleClick
        sbMemberPaymentModify()
    End Sub

    ''' <summary>
    ''' Requires intPaymentKey to be set by a selection. The list is refreshed only when the modify
    ''' helper returns True.
    ''' </summary>
    Private Sub sbMemberPaymentModify()
        If intPaymentKey = 0 Then
            ShowMsg("수정할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If fnMemberPaymentModify(Me.ParentForm, intMemberKey, intPaymentKey) Then
            update_list()
        End If
    End Sub

    Private Sub btnPaymentRemove_Click(sender As Object, e As EventArgs) Handles btnPaymentRemove.Click
        sbMemberPaymentRemove()
    End Sub



    ''' <summary>
    ''' Works in one of two modes, chosen by whether the sales list shows checkboxes. Without them
    ''' it deletes the single sale held in the key fields. With them it deletes every checked sale,
    ''' using the keys stored in each item's Tag.
    ''' </summary>
    Private Sub sbMemberPaymentRemove()
        If lvPaymentPaymentList.CheckBoxes = False Then
            If intPaymentKey = 0 Then
                ShowMsg("삭제할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' Both modes show the same two prompts, and answering No to either exits before
            ' anything is removed.
            If ShowMsg("판매시 적립된 포인트는 별도로 삭제를 하여야합니다." & vbCrLf &
                           "계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
            If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf &
                       "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

            ' The keys are cleared and the list refreshed only when removal returns True. On False
            ' the selection keys remain.
            If fnMemberPaymentRemove(intMemberKey, intPaymentKey) Then

                intMemberKey = 0
                intPaymentKey = 0

                update_list()


            End If
        Else
            If lvPaymentPaymentList.CheckedItems.Count = 0 Then
                ShowMsg("삭제할 판매 내역을 먼저 체크하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If ShowMsg("판매시 적립된 포인트는 별도로 삭제를 하여야합니다." & vbCrLf &
                           "계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

            If ShowMsg("체크한 내역을 삭제하시겠습니까?" & vbCrLf &
                       "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

            ' Bulk mode adds a password confirmation, and Cancel aborts before any sale is
            ' removed.
            Dim frm As New frmUserPwdConfirm
            If frm.ShowDialog = DialogResult.Cancel Then Exit Sub

            ' intCnt counts only successful removals, so the log and message report 3 when 4 sales
            ' were checked and one removal returned False.
            Dim intCnt As Integer = 0
            For Each lvs As ListViewItem In lvPaymentPaymentList.CheckedItems
                Dim rcItem As RcCode = RcCode.fnCtype(lvs.Tag)
                If fnMemberPaymentRemove(CInt(rcItem.fnCode("MemberKey")), CInt(rcItem.fnCode("PaymentKey"))) Then
                    intCnt += 1
                End If
            Next

            fnAddWorking(WORK_DELETE, "회원 판매 내역 일괄 삭제(" & intCnt & "건)", 0, 0, 0, 0, False)

            ShowMsg(intCnt & "건의 판매 내역이 삭제되었습니다.", MsgBoxStyle.Information)

            ' In bulk mode the keys are cleared and the list refreshed whatever the count, even
            ' when it is zero.
            intMemberKey = 0
            intPaymentKey = 0

            update_list()
        End If
    End Sub
    ''' <summary>
    ''' Switches the sales list to checkbox and multi-select mode, so the next delete click takes
    ''' the bulk branch of sbMemberPaymentRemove.
    ''' </summary>
    Private Sub btnPaymentRemoveAll_Click(sender As Object, e As EventArgs) Handles btnPaymentRemoveAll.Click
        lvPaymentPaymentList.CheckBoxes = True
        lvPaymentPaymentList.MultiSelect = True
        ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", MsgBoxStyle.Information)
    End Sub

#End Region
    ''' <summary>
    ''' Registers a shipment for the selected sale and refreshes the list when the helper returns
    ''' True.
    ''' </summary>
    Private Sub btnLogisAdd_Click(sender As Object, e As EventArgs) Handles btnLogisAdd.Click
        If intPaymentKey = 0 Then
            ShowMsg("발송할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim intLogis As Integer = 0
        ' Reads LogisKey from the first selected item. This relies on a row being selected
        ' whenever intPaymentKey is nonzero.
        intLogis = RcCode.fnCtype(lvPaymentPaymentList.SelectedItems(0).Tag).fnCode("LogisKey")

        If fnMemberLogisAdd(intMemberKey, intLogis, intPaymentKey) Then
            update_list()
        End If
    End Sub

End Class
