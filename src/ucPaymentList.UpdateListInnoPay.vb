' Refreshes the INNOPAY tab by calling three CO_PG stored procedures with the same filters:
' project key 15, the logged-in user, the dtpInnoPayDate range and the keyword with every percent
' sign removed. The first result fills lvInnoPay with one row per transaction. The other two fill
' lvInnoPayStatus with two statistics sections, by transaction status and by payment method. The
' field dt is overwritten by each query in turn, so each result must be fully consumed before the
' next call. Progress goes through BackgroundWorker1 using the class fields intWork and
' intWorkRate, which this method never resets.
Imports System.ComponentModel
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class ucPaymentList
    Inherits uc00UserControl

#Region "INNOPAY : 내역 업데이트"
    Private Sub UpdateList_InnoPay()

        ' One row variable is reused by all three loops; each loop reassigns it from its own
        ' result set.
        Dim dr As DataRow

        ' The wait cursor stays until the Finally block restores it, whether the refresh succeeds
        ' or fails.
        Try : Me.Cursor = Cursors.WaitCursor

            ' 상태 업데이트
            dt = DBCONN.fnGetExecProcSelect(2, "CO_PG..CS_TRAN_SELECT_LIST",
                                           New SqlParameter("@ProjectKey", 15),
                                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@StartDate", dtpInnoPayDate.fnGetStartDate),
                                           New SqlParameter("@EndDate", dtpInnoPayDate.fnGetEndDate),
                                           New SqlParameter("@SearchKeyword", txtInnoPayKeyword.Text.Replace("%", "")))
            ' Redraw is suspended while items are added. The list is cleared first so a repeated
            ' refresh replaces rows instead of appending to them.
            lvInnoPay.BeginUpdate()
            lvInnoPay.Items.Clear()

            If dt.Rows.Count > 0 Then

                For Each dr In dt.Rows

                    '[1]프로그레스바
                    intWork += 1 : intWorkRate = intWork / dt.Rows.Count * 100
                    ' A progress report is sent only on the last row or when the whole percent
                    ' changes. With 200 rows, intWork 1 gives 0.5, which floors to the bar's 0 and
                    ' is skipped; intWork 2 gives 1 and is reported.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' Every path below adds exactly fifteen columns per row, counting the text.
                    ' Branches that lack data add empty strings to keep the columns aligned.
                    With lvInnoPay.Items.Add("", 0)
                        ' Per-column colours are allowed by default. For a cancelled transaction
                        ' this is switched back on, so the silver strikeout style covers the whole
                        ' row and any colours set on its sub-items are ignored.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        '취소거래인 경우...
                        If CInt(dr("CancelTranKey")) > 0 Then
                            .UseItemStyleForSubItems = True
                            .ForeColor = Color.Silver
                            .Font = New Font(.Font.Name, .Font.Size, FontStyle.Strikeout)
                        End If
                        ' Either branch below adds exactly one name column. A member key of -1
                        ' greys the name, and an empty name shows the unknown placeholder.
                        .Text = dr("MemberNo").ToString
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)
                        ' The phone number is formatted with the list masking setting from
                        ' VARS_MENUUSE.
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("buyerPhoneNo").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(dr("goodsName").ToString)

                        '승인상태...
                        If dr("transSeq").ToString.Length > 0 Then
                            ' An existing transSeq takes precedence over the product code.
                            ' Otherwise "01" shows as waiting for issuance. For "04", the expiry
                            ' is compared with the current time: an expiry an hour ahead shows
                            ' waiting for payment, and a past one shows timed out. Any other code
                            ' leaves the column blank.
                            .SubItems.Add("거래완료").ForeColor = Color.MediumSeaGreen
                        ElseIf dr("svcPrdtCd").ToString = "01" Then
                            .SubItems.Add("발행대기").ForeColor = Color.DodgerBlue
                        ElseIf dr("svcPrdtCd").ToString = "04" Then
                            If dr("payExpDate") > Now() Then
                                .SubItems.Add("결제대기").ForeColor = Color.DodgerBlue
                            Else
                                .SubItems.Add("시간초과").ForeColor = Color.OrangeRed
                            End If
                        Else
                            .SubItems.Add("")
                        End If

                        '수수료 여부 ( 현금영수증 )
                        If dr("svcPrdtCd").ToString = "01" Then
                            ' Status codes "25" and "85" become approval and cancel labels whose
                            ' wording depends on the product code. Any other status is shown
                            ' unchanged.
                            Select Case dr("status").ToString.ToUpper
                                Case "25"
                                    .SubItems.Add("현금승인").ForeColor = Color.OrangeRed
                                Case "85"
                                    .SubItems.Add("현금취소").ForeColor = Color.MediumOrchid
                                Case Else
                                    .SubItems.Add(dr("status"))
                            End Select
                        ElseIf dr("svcPrdtCd").ToString = "04" Then
                            Select Case dr("status").ToString.ToUpper
                                Case "25"
                                    .SubItems.Add("신용승인").ForeColor = Color.MediumSeaGreen
                                Case "85"
                                    .SubItems.Add("신용취소").ForeColor = Color.DodgerBlue
                                Case Else
                                    .SubItems.Add(dr("status"))
                            End Select
                        Else
                            .SubItems.Add(dr("status").ToString)
                        End If

                        '거래완료건만...
                        If dr("transSeq").ToString.Length > 0 Then

                            '금액
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("approvalAmt")))

                            '발행일
                            .SubItems.Add((dr("pgAppDate").ToString))

                            '승인번호
                            .SubItems.Add(dr("approvalNo").ToString.Trim)

                            '결제수단
                            .SubItems.Add(dr("PayMethodName").ToString)

                            '카드종류
                            .SubItems.Add(dr("cardName").ToString)

                            '할부
                            If dr("cardInstall") = 0 Or dr("cardInstall") = 1 Then
                                ' Instalment values of 0 and 1 both mean a lump-sum payment. A
                                ' value of 3 is shown as "3개월".
                                .SubItems.Add("일시불").ForeColor = Color.DodgerBlue
                            Else
                                ' Rows without a transSeq instead show the goods amount followed
                                ' by five blank columns, so the request and expiry dates stay in
                                ' the last two columns.
                                .SubItems.Add(dr("cardInstall").ToString & "개월")
                            End If

                        Else

                            '금액(제품금액)
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("goodsAmt")))

                            '발행일
                            .SubItems.Add("")

                            '승인번호
                            .SubItems.Add("")

                            '결제수단
                            .SubItems.Add("")

                            '카드종류
                            .SubItems.Add("")

                            '할부
                            .SubItems.Add("")

                        End If

                        '요청일
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "yyyy-MM-dd HH:mm:ss"))

                        '만료일
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr("payExpDate"), "yyyy-MM-dd HH:mm:ss"))

                    End With

                Next
            End If

            ' 8-1. 거래상태 통계
            dt = DBCONN.fnGetExecProcSelect(2, "CO_PG..CS_TRAN_SELECT_SUM_STATUS",
                                       New SqlParameter("@ProjectKey", 15),
                                       New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@StartDate", dtpInnoPayDate.fnGetStartDate),
                                       New SqlParameter("@EndDate", dtpInnoPayDate.fnGetEndDate),
                                       New SqlParameter("@SearchKeyword", txtInnoPayKeyword.Text.Replace("%", "")))

            ' 8-2. 거래금액 및 건수 업데이트
            lvInnoPayStatus.BeginUpdate()
            ' The status list is cleared and then rebuilt as two sections, each starting with a
            ' header row.
            lvInnoPayStatus.Items.Clear()

            '거래별 통계
            With lvInnoPayStatus.Items.Add("", 3)
                ' The header uses image 3 and a yellow bold style. Its two blank sub-items get the
                ' same background so the band spans the count and sum columns.
                .UseItemStyleForSubItems = False
                .Text = "거래별 통계"
                .BackColor = Color.LightYellow
                .Font = New Font(.Font.Name, .Font.Size, FontStyle.Bold)
                .SubItems.Add("").BackColor = Color.LightYellow
                .SubItems.Add("").BackColor = Color.LightYellow
            End With

            ' The label joins a product word and a status word. "04" with "25" gives 신용승인, and an
            ' unknown product with "85" gives 기타취소. Any other status leaves only the product word.
            Dim strText As String = ""
            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    With lvInnoPayStatus.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        strText = ""
                        If dr("svcPrdtCd") = "01" Then
                            strText = "현금"
                        ElseIf dr("svcPrdtCd") = "04" Then
                            strText = "신용"
                        Else
                            strText = "기타"
                        End If
                        If dr("status") = "25" Then
                            strText &= "승인"
                        ElseIf dr("status") = "85" Then
                            strText &= "취소"
                        End If
                        .Text = strText
                        ' Each row shows its transaction count and its comma-formatted total.
                        .SubItems.Add(dr("TranCount"))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("TranSum")))
                    End With
                Next
            End If

            ' 거래통계
            dt = DBCONN.fnGetExecProcSelect(2, "CO_PG..CS_TRAN_SELECT_SUM_PAYMETHOD",
                           New SqlParameter("@ProjectKey", 15),
                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                           New SqlParameter("@StartDate", dtpInnoPayDate.fnGetStartDate),
                           New SqlParameter("@EndDate", dtpInnoPayDate.fnGetEndDate),
                           New SqlParameter("@SearchKeyword", txtInnoPayKeyword.Text.Replace("%", "")))

            ' The second section is appended under the first one's rows, using the payment-method
            ' result that has just replaced dt.
            With lvInnoPayStatus.Items.Add("", 3)
                .UseItemStyleForSubItems = False
                .Text = "결제방법별 통계"
                .BackColor = Color.LightYellow
                .Font = New Font(.Font.Name, .Font.Size, FontStyle.Bold)
                .SubItems.Add("").BackColor = Color.LightYellow
                .SubItems.Add("").BackColor = Color.LightYellow
            End With

            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    With lvInnoPayStatus.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        ' Each payment method gets one row; the method name is taken as returned
                        ' by the query.
                        .Text = dr("PayMethodName").ToString
                        .SubItems.Add(dr("TranCount"))
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("TranSum")))
                    End With
                Next
            End If

        Catch ex As Exception
            ' Any exception is reported with this control's Text. Rows already added before the
            ' failure stay in the lists.
            fnErrorReport(Me.Text, ex)

        Finally

            ' Redraw is resumed for both lists in Finally, so neither list stays frozen after an
            ' error.
            lvInnoPay.EndUpdate()
            lvInnoPayStatus.EndUpdate()

            ' Restores the cursor set at the start of the method.
            Me.Cursor = Cursors.Default

        End Try

    End Sub

#End Region

End Class
