' Two routines refresh the payment user control's list views from stored procedures, and both
' follow the same path: query into the shared field dt, suspend repainting, add one row per
' record, then restore the view and cursor in Finally. UpdateList_KsCat lists payment transactions
' filtered by the combo boxes, date range and keyword, sums counts and amounts per transaction
' code, and writes those sums to a separate status list. UpdateList_Total lists each member's
' twelve monthly payment sums and counts and appends a yellow footer row with per-month and
' overall sums. Both advance the shared progress fields intWork and intWorkRate and report through
' BackgroundWorker1. Errors go to FUNC_COMMON.fnErrorReport, so a failure leaves whatever rows
' were already added.
Partial Public Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Lower bound checked against row counts and string lengths: "more than zero" means present,
    ''' "exactly zero" means empty.
    ''' </summary>
    Private Const intZERO As Integer = 0

    ''' <summary>
    ''' Fills lvKsCat with one row per transaction and rebuilds lvKsCatStatus with a header and five
    ''' summary rows. The summary is built even when the query returns nothing, so all counts and
    ''' amounts then show zero.
    ''' </summary>
    Private Sub UpdateList_KsCat()
        Try
            Cursor = Cursors.WaitCursor

            ' Any % the user typed is removed from the keyword before it is passed, so it cannot
            ' reach the procedure as part of the search text.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                                  "CS_KSCAT_SELECT_LIST", _
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                  New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                                  New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                                  New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                  New SqlClient.SqlParameter("@ResultDiv", cboResultDiv.fnGetSelectedKey), _
                                                  New SqlClient.SqlParameter("@KsCodeDiv", cboKsCodeDiv.fnGetSelectedKey), _
                                                  New SqlClient.SqlParameter("@MemberGroupKey", RiverControl.RcCode.fnGetComboValue(cboMemberGroupKsCat)), _
                                                  New SqlClient.SqlParameter("@StartDate", dtpKsCatDate.fnGetStartDate), _
                                                  New SqlClient.SqlParameter("@EndDate", dtpKsCatDate.fnGetEndDate), _
                                                  New SqlClient.SqlParameter("@SearchKeyword", txtKsCatKeyword.Text.Replace("%", "")))

            ' Repainting is suspended while rows are added; the matching EndUpdate calls sit in
            ' Finally so the list is repainted even when filling fails.
            lvKsCat.BeginUpdate()
            lvKsCat.Items.Clear()

            ' lngTotalAmount is a net figure: approvals add and cancellations subtract, e.g. A1
            ' 10,000 plus C1 5,000 minus B1 3,000 gives 12,000.
            Dim lngTotalAmount As Long = 0
            Dim lngOkAmount As Long = 0
            Dim lngCancelAmount As Long = 0
            Dim lngCashOkAmount As Long = 0
            Dim lngCashCancelAmount As Long = 0
            Dim intTotalCount As Integer = 0
            Dim intOkCount As Integer = 0
            Dim intCancelCount As Integer = 0
            Dim intCashOkCount As Integer = 0
            Dim intCashCancelCount As Integer = 0


            ' 자료가 한건이라도 있으면...
            If dt.Rows.Count > intZERO Then

                ' Rows are taken in the order the procedure returns them.
                For Each DRow As DataRow In dt.Rows

                    ' 프로그레스바 이미지 표시
                    intWork += 1
                    ' For 8 rows, the third gives 3 / 8 * 100 = 37.5; progress is reported when
                    ' its floor (37) differs from the bar's current value, or when intWork reaches
                    ' the row count.
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        Me.BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim LVItem As ListViewItem = lvKsCat.Items.Add("", 0)

                    ' Off so each cell can keep the color set below; cancelled rows switch it back
                    ' on.
                    LVItem.UseItemStyleForSubItems = False
                    LVItem.Tag = New RiverControl.RcCode("", DRow)

                    ' 취소된 데이터면...
                    If CInt(DRow.Item("CancelKsCatKey")) > 0 Then
                        LVItem.UseItemStyleForSubItems = True
                        LVItem.ForeColor = Color.Silver
                        LVItem.Font = New Font(LVItem.Font.Name, LVItem.Font.Size, FontStyle.Strikeout)
                    End If

                    ' 밑에서 처리하는 부분입니다. 왼쪽에서 차례로 요청하였습니다.
                    LVItem.Text = DRow.Item("MemberNo").ToString


                    ' 회원명
                    If DRow.Item("MemberName").ToString.Length > intZERO Then
                        ' A MemberKey of -1 is drawn light gray. The two branches cover every
                        ' length, so exactly one cell is always added and the columns stay
                        ' aligned.
                        LVItem.SubItems.Add(FUNC_MEMBER.fnGetName(DRow.Item("MemberKey"), DRow.Item("MemberName"))).ForeColor = IIf(DRow.Item("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf DRow.Item("MemberName").ToString.Length = intZERO Then
                        LVItem.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    ' 닉네임
                    LVItem.SubItems.Add(DRow.Item("NickName").ToString)

                    ' 모바일 전화번호
                    If DRow.Item("Mobile1").ToString.Length > intZERO Then
                        ' Mobile1 is preferred; Mobile2 is shown only when Mobile1 is empty, with
                        ' masking controlled by VARS_MOBILE_MASK_LIST_TF.
                        LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(DRow.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    Else
                        LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(DRow.Item("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    End If

                    ' 결제 결과가 실패이면...
                    If DRow.Item("ResultError").ToString.Length = intZERO Then
                        LVItem.SubItems.Add("거래완료").ForeColor = Color.MediumSeaGreen
                    Else
                        LVItem.SubItems.Add("실패").ForeColor = Color.OrangeRed
                    End If

                    ' 결제수단
                    Select Case DRow.Item("KsCode").ToString.ToUpper
                        Case "A1"
                            LVItem.SubItems.Add("신용승인").ForeColor = Color.MediumSeaGreen
                            ' Credit approval: adds to its own sum and count and to the net total.
                            lngOkAmount += DRow.Item("KsAmount")
                            intOkCount += 1

                            lngTotalAmount += DRow.Item("KsAmount")
                        Case "B1"
                            LVItem.SubItems.Add("신용취소").ForeColor = Color.DodgerBlue
                            ' Credit cancellation: its own sum grows, but the net total is reduced
                            ' by the same amount.
                            lngCancelAmount += DRow.Item("KsAmount")
                            intCancelCount += 1

                            lngTotalAmount -= DRow.Item("KsAmount")
                        Case "C1"
                            LVItem.SubItems.Add("현금승인").ForeColor = Color.OrangeRed
                            ' Cash approval: adds to its own sum and count and to the net total.
                            lngCashOkAmount += DRow.Item("KsAmount")
                            intCashOkCount += 1

                            lngTotalAmount += DRow.Item("KsAmount")
                        Case "D1"
                            LVItem.SubItems.Add("현금취소").ForeColor = Color.MediumOrchid
                            ' Cash cancellation: its own sum grows, but the net total is reduced.
                            lngCashCancelAmount += DRow.Item("KsAmount")
                            intCashCancelCount += 1

                            lngTotalAmount -= DRow.Item("KsAmount")
                        Case Else
                            LVItem.SubItems.Add(DRow!KsCode)
                    End Select

                    ' Counts every row, including codes outside A1 to D1, so it can exceed the sum
                    ' of the four per-code counts.
                    intTotalCount += 1

                    ' 금액
                    LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(CInt(DRow.Item("KsAmount")).ToString))

                    ' 거래일자
                    LVItem.SubItems.Add(DRow.Item("ResultAuthDate").ToString)

                    ' 승인번호
                    LVItem.SubItems.Add(DRow.Item("ResultAuthNum").ToString)

                    ' 신용카드사
                    LVItem.SubItems.Add(DRow.Item("ResultCreditCom").ToString)

                    ' 카드사(전체명)
                    LVItem.SubItems.Add(DRow.Item("ResultCreditComFull").ToString)


                    ' 할부개월
                    If DRow.Item("KsCode").ToString.ToUpper = "A1" Then
                        ' Installment is shown only for credit approvals; 0 or 1 both mean lump
                        ' sum, and e.g. 3 shows as "3개월".
                        If DRow.Item("Installment") = 0 Or DRow.Item("Installment") = 1 Then
                            LVItem.SubItems.Add("일시불").ForeColor = Color.DodgerBlue
                        Else
                            LVItem.SubItems.Add(DRow.Item("Installment").ToString & "개월")
                        End If
                    Else
                        ' Non-A1 rows still get an empty cell so the later columns line up.
                        LVItem.SubItems.Add("")
                    End If


                    ' 부가세
                    LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(CInt(DRow.Item("KsVat")).ToString))

                    ' 등록일시
                    LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(DRow.Item("RegDate"), "yyyy-MM-dd HH:mm:ss"))

                    ' 실패원인
                    LVItem.SubItems.Add(DRow.Item("ResultErrorMsg").ToString).ForeColor = Color.OrangeRed


                    LVItem = Nothing
                Next

            End If

            ' 성능향상 때문에,

            lvKsCatStatus.BeginUpdate()
            lvKsCatStatus.Items.Clear()

            ' Image index 3 and bold yellow mark the header row; its two empty cells fill the
            ' count and amount columns.
            Dim itemX As ListViewItem = lvKsCatStatus.Items.Add("", 3)
            itemX.UseItemStyleForSubItems = False
            itemX.Text = "거래별 통계"
            itemX.BackColor = Color.LightYellow
            itemX.Font = New Font(itemX.Font.Name, itemX.Font.Size, FontStyle.Bold)
            itemX.SubItems.Add("").BackColor = Color.LightYellow
            itemX.SubItems.Add("").BackColor = Color.LightYellow
            itemX = Nothing

            ' The five summary rows follow in a fixed order (all, credit approval, credit
            ' cancellation, cash approval, cash cancellation), each with a label, a count and a
            ' comma-formatted amount.
            itemX = lvKsCatStatus.Items.Add("", 0)
            itemX.UseItemStyleForSubItems = False
            itemX.Text = "전체거래"
            itemX.SubItems.Add(intTotalCount)
            itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngTotalAmount.ToString))

            itemX = lvKsCatStatus.Items.Add("", 0)
            itemX.UseItemStyleForSubItems = False
            itemX.Text = "신용승인"
            itemX.SubItems.Add(intOkCount)
            itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngOkAmount.ToString))

            itemX = lvKsCatStatus.Items.Add("", 0)
            itemX.UseItemStyleForSubItems = False
            itemX.Text = "신용취소"
            itemX.SubItems.Add(intCancelCount)
            itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngCancelAmount.ToString))

            itemX = lvKsCatStatus.Items.Add("", 0)
            itemX.UseItemStyleForSubItems = False
            itemX.Text = "현금승인"
            itemX.SubItems.Add(intCashOkCount)
            itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngCashOkAmount.ToString))

            itemX = lvKsCatStatus.Items.Add("", 0)
            itemX.UseItemStyleForSubItems = False
            itemX.Text = "현금취소"
            itemX.SubItems.Add(intCashCancelCount)
            itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngCashCancelAmount.ToString))

        Catch ex As Exception
            ' The error is reported under the control's Text caption.
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' Both lists leave update mode and the cursor is restored whether or not filling
            ' succeeded.
            lvKsCat.EndUpdate()
            lvKsCatStatus.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills lvPaymentMemberTotal with one row per member, showing twelve monthly sum/count pairs,
    ''' then adds a footer of totals only when at least one row came back.
    ''' </summary>
    Private Sub UpdateList_Total()
        Try
            Cursor = Cursors.WaitCursor

            ' Only the year of the start date is sent as @RegYear; the rest of the selected date
            ' is not used.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                                  "CS_MEMBER_PAYMENT_SELECT_TOTAL", _
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                  New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                                  New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                                  New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                  New SqlClient.SqlParameter("@UserName", RiverControl.RcCode.fnGetComboTextValue(cboUserNameTotal)), _
                                                  New SqlClient.SqlParameter("@MemberGroupKey", RiverControl.RcCode.fnGetComboValue(cboMemberGroupTotal)), _
                                                  New SqlClient.SqlParameter("@RegYear", CDate(dtpTotalDate.fnGetStartDate).Year), _
                                                  New SqlClient.SqlParameter("@AgeRange", RiverControl.RcCode.fnGetComboValue(cboAgeRangeTotal)), _
                                                  New SqlClient.SqlParameter("@Gender", RiverControl.RcCode.fnGetComboValue(cboGenderTotal)), _
                                                  New SqlClient.SqlParameter("@SearchKeyword", txtTotalMemberSearch.Text.Replace("%", "")), _
                                                  New SqlClient.SqlParameter("@EndTF", chkTotalEndTF.Checked))


            lvPaymentMemberTotal.BeginUpdate()

            lvPaymentMemberTotal.Items.Clear()

            ' Index 0 to 11 holds months 1 to 12, reached through intMonth - 1.
            Dim lngTotalPayment(11) As Long
            Dim intTotalCount(11) As Integer

            Dim lngTotalPaymentTotal As Long = 0
            Dim intTotalCountTotal As Integer = 0

            ' 자료가 한건이라도 있으면...
            If dt.Rows.Count > intZERO Then

                ' An empty filter returns every row, sorted by VARS_DEFAULT_SORT; the row count
                ' used for progress is still dt.Rows.Count.
                For Each DRow As DataRow In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    ' 프로그레스바 이미지 표시
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        Me.BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    Dim LVItem As ListViewItem = lvPaymentMemberTotal.Items.Add("", 0)

                    LVItem.UseItemStyleForSubItems = False
                    LVItem.Tag = New RiverControl.RcCode("", DRow)

                    ' 밑에서 처리하는 부분입니다. 왼쪽에서 차례로 요청하였습니다.
                    LVItem.Text = DRow("MemberNo").ToString

                    ' 회원명
                    If DRow("MemberName").ToString.Length > intZERO Then
                        LVItem.SubItems.Add(FUNC_MEMBER.fnGetName(DRow.Item("MemberKey"), DRow.Item("MemberName"))).ForeColor = IIf(DRow.Item("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf DRow("MemberName").ToString.Length = intZERO Then
                        LVItem.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If

                    ' 닉네임
                    LVItem.SubItems.Add(DRow("NickName").ToString)

                    ' 회원그룹
                    LVItem.SubItems.Add(DRow("GroupName").ToString).BackColor = Color.FromArgb(DRow("GroupBackColor"))

                    '' 성별
                    Select Case CInt(DRow("Gender"))
                        ' Gender 0 is shown as female, 1 as male, and any other value as unknown.
                        Case 0
                            LVItem.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1
                            LVItem.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else
                            LVItem.SubItems.Add("모름").ForeColor = Color.Silver
                    End Select

                    '' 연령대
                    LVItem.SubItems.Add(DRow("AgeRangeName").ToString).ForeColor = Color.FromArgb(DRow("AgeRangeTextColor"))

                    ' 모바일전화번호
                    LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(DRow("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                    ' Each month adds two cells, sum then count, read from columns PaySum1 to
                    ' PaySum12 and PayCount1 to PayCount12, giving 24 cells in month order.
                    For intMonth As Integer = 1 To 12

                        ' Months with a sum of zero or less are shown silver.
                        If CInt(DRow("PaySum" & intMonth)) > intZERO Then
                            LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(DRow("PaySum" & intMonth).ToString))
                            LVItem.SubItems.Add(DRow("PayCount" & intMonth).ToString)
                        Else
                            LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(DRow("PaySum" & intMonth).ToString)).ForeColor = Color.Silver
                            LVItem.SubItems.Add(DRow("PayCount" & intMonth).ToString).ForeColor = Color.Silver
                        End If


                        ' The per-month totals include grayed months as well, so the footer
                        ' matches the sum of the visible cells.
                        lngTotalPayment(intMonth - 1) += DRow("PaySum" & intMonth)
                        intTotalCount(intMonth - 1) += DRow("PayCount" & intMonth)

                    Next

                    ' 합계금액
                    LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(DRow("PaySum").ToString)).ForeColor = Color.Orange
                    LVItem.SubItems.Add(DRow("PayCount").ToString).ForeColor = Color.Orange

                    ' 전체합계
                    LVItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(DRow("PaySumTotal").ToString)).ForeColor = Color.OrangeRed
                    LVItem.SubItems.Add(DRow("PayCountTotal").ToString).ForeColor = Color.OrangeRed

                    ' The footer's grand total adds up PaySum and PayCount only; the PaySumTotal
                    ' columns are left blank in the footer.
                    lngTotalPaymentTotal += DRow("PaySum")
                    intTotalCountTotal += DRow("PayCount")


                    LVItem = Nothing
                Next

                ' Footer row, added only inside the row check, so an empty result shows no footer.
                Dim itemX As ListViewItem = lvPaymentMemberTotal.Items.Add("", 3)
                itemX.UseItemStyleForSubItems = False
                ' The footer gets a Tag built without a data row.
                itemX.Tag = New RiverControl.RcCode("")
                itemX.Text = "합계"
                itemX.BackColor = Color.LightYellow
                ' These six empty cells sit under the name, nickname, group, gender, age-range and
                ' mobile columns, so the monthly totals line up under the monthly columns.
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX.SubItems.Add("").BackColor = Color.LightYellow

                For intMonth As Integer = 1 To 12
                    itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngTotalPayment(intMonth - 1).ToString)).BackColor = Color.LightYellow
                    itemX.SubItems.Add(intTotalCount(intMonth - 1).ToString).BackColor = Color.LightYellow
                Next

                ' This overload sets orange text on a yellow background in the row's font for the
                ' grand sum and count.
                itemX.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(lngTotalPaymentTotal.ToString), Color.Orange, Color.LightYellow, itemX.Font)
                itemX.SubItems.Add(intTotalCountTotal.ToString, Color.Orange, Color.LightYellow, itemX.Font)
                ' The two empty cells fill the PaySumTotal and PayCountTotal columns.
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX.SubItems.Add("").BackColor = Color.LightYellow
                itemX = Nothing

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' Only this list was put in update mode, so only it is released here.
            lvPaymentMemberTotal.EndUpdate()

            Cursor = Cursors.Default
        End Try
    End Sub

End Class
