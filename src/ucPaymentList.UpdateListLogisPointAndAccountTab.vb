' Fills this user control's logistics-export, shipment and point-history list views from stored
' procedures, and sends account-tab events to a shared refresh or to edit dialogs. Each
' UpdateList_ method follows the same path: it sets the wait cursor, loads rows into the shared dt
' field through DBCONN.fnGetExecProcSelect, and clears and rebuilds one list view between
' BeginUpdate and EndUpdate. While rebuilding, it pushes progress to BackgroundWorker1 through the
' shared intWork and intWorkRate counters, then writes the row count to a status control.
' Exceptions go to FUNC_COMMON.fnErrorReport, and each Finally ends the list update and restores
' the cursor. The account handlers call update_list once a dialog returns OK or a modify function
' returns True.
Imports System.Data.SqlClient
Imports System.ComponentModel
Partial Public Class ucPaymentList
    Inherits uc00UserControl

    ''' <summary>
    ''' Builds the logistics export list. When chkDuplicateExceptTF is checked, a row whose
    ''' TransactionKey matches the row just before it is dropped, so each run of same-transaction
    ''' rows becomes one item.
    ''' </summary>
    Private Sub UpdateList_LogisExcel()

        ' Holds the previous row's TransactionKey. It starts at -1, so the first row is kept
        ' unless its own TransactionKey is -1.
        Dim intSetTransactionKey As Integer = -1

        Try
            Cursor = Cursors.WaitCursor

            ' The radio button picks which date pair the range fills. When rsLogisExcelDateDiv is
            ' checked, the sale dates get the range and the pay dates get NULL; otherwise it is
            ' the reverse. Returns and refunds are always requested as 0.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                        New SqlParameter() {
                                                  New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                  New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                  New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                  New SqlParameter("@SellStartDate", IIf(rsLogisExcelDateDiv.Checked, dtpLogisExcelDate.fnGetStartDate, DBNull.Value)),
                                                  New SqlParameter("@SellEndDate", IIf(rsLogisExcelDateDiv.Checked, dtpLogisExcelDate.fnGetEndDate, DBNull.Value)),
                                                  New SqlParameter("@PayStartDate", IIf(rsLogisExcelDateDiv.Checked, DBNull.Value, dtpLogisExcelDate.fnGetStartDate)),
                                                  New SqlParameter("@PayEndDate", IIf(rsLogisExcelDateDiv.Checked, DBNull.Value, dtpLogisExcelDate.fnGetEndDate)),
                                                  New SqlParameter("@ReturnTF", 0),
                                                  New SqlParameter("@RefundTF", 0),
                                                  New SqlParameter("@SearchKeyword", txtLogisExcelKeyword.Text)
                                              }
               )

            ' Suspends redraw while many items are added; the matching EndUpdate sits in Finally
            ' so the list repaints even after an error.
            lvLogisExcel.BeginUpdate()
            lvLogisExcel.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' 이벤트 처리기(Background작업)에서 ProgressBar 를 UPDATE
                    intWork += 1
                    ' intWork is not reset in this method, so the percentage only stays in 0–100
                    ' if it is zero before the loop. For example, with 200 rows, the third row
                    ' gives 3 / 200 * 100 = 1.5.
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Reports progress only when the whole-number percent differs from the bar's
                    ' current value, or on the last row, which avoids one ReportProgress call per
                    ' row.
                    If intWork = dt.Rows.Count Or Not Int(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    ' With the checkbox off, every row is added. With it on, only adjacent repeats
                    ' are merged: keys 5, 5, 7 in that order give two items, but 5, 7, 5 give
                    ' three.
                    If chkDuplicateExceptTF.Checked = False Or intSetTransactionKey <> dr("TransactionKey") Then
                        With lvLogisExcel.Items.Add("", 0)

                            .UseItemStyleForSubItems = False
                            ' The Tag wraps the source DataRow in an RcCode, so handlers can read
                            ' any column of the selected item later. sbAccountModify reads DealDiv
                            ' this way from its own list.
                            .Tag = New RcCode("", dr)

                            .Text = dr("PaymentKey").ToString

                            .SubItems.Add(dr("MemberNo").ToString)

                            If dr("MemberName").ToString.Length > 0 Then
                                ' A MemberKey of -1 marks the member name in light gray; other
                                ' keys show it in black.
                                .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                            ElseIf dr("MemberName").ToString.Length = 0 Then
                                ' The else-if test is the exact complement of the first test, so
                                ' exactly one name subitem is added either way and later columns
                                ' stay aligned.
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            End If

                            ' Prefers Mobile1 and falls back to Mobile2 when Mobile1 is empty.
                            ' Masking follows VARS_MOBILE_MASK_LIST_TF.
                            If dr("Mobile1").ToString.Length > 0 Then
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            Else
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            End If

                            .SubItems.Add(dr("MemberZip").ToString)
                            .SubItems.Add(dr("MemberAddr").ToString)

                            ' Product column cases: a named product shows in black when ProductKey
                            ' > 0, otherwise in orchid. An unnamed row shows the point-payment
                            ' label when PayMethod is "포인트", the deleted-product label when
                            ' ProductKey > 0, and otherwise the simple-sale label.
                            If chkDuplicateExceptTF.Checked = False Then
                                If dr("ProductName").ToString.Length > 0 Then
                                    If dr("ProductKey") > 0 Then
                                        .SubItems.Add(dr("ProductName").ToString)
                                    Else
                                        .SubItems.Add(dr("ProductName").ToString).ForeColor = Color.MediumOrchid
                                    End If
                                ElseIf dr("PayMethod").ToString = "포인트" Then
                                    .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                                ElseIf dr("ProductKey") > 0 Then
                                    .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                                Else
                                    .SubItems.Add("단순 매출 등록").ForeColor = Color.MediumOrchid
                                End If
                            Else
                                ' In merged mode one item stands for a whole transaction, so the
                                ' transaction title replaces the per-product name.
                                .SubItems.Add(dr("TransactionTitle").ToString)
                            End If

                            .SubItems.Add(dr("OptionName").ToString)
                            .SubItems.Add(dr("PayCount").ToString)
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed
                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("PayDate"), "yyyy-MM-dd HH:mm"))

                            .SubItems.Add(dr("EtcMemo").ToString)

                            ' When there is no carrier name, the logistics type is shown in blue
                            ' instead.
                            If dr("LogisName").ToString.Length > 0 Then
                                .SubItems.Add(dr("LogisName").ToString)
                            Else
                                .SubItems.Add(dr("LogisType").ToString).ForeColor = Color.DodgerBlue
                            End If

                            .SubItems.Add(dr("LogisNumber").ToString)
                            .SubItems.Add(dr("LogisEtcMemo").ToString)

                        End With
                    End If

                    ' Set for every row, including skipped ones, so the comparison at the top
                    ' always uses the immediately preceding row.
                    intSetTransactionKey = dr("TransactionKey")

                Next
            End If

            ' The count is dt.Rows.Count. In merged mode it can exceed the number of items
            ' actually shown.
            stLogisExcel.fnClear()
            stLogisExcel.fnSetText1(dt.Rows.Count & "건")


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            lvLogisExcel.EndUpdate()
            Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Builds the shipment list for the chosen date range and keyword, with one item per returned
    ''' row and no merging.
    ''' </summary>
    Private Sub UpdateList_Logis()

        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_LOGIS_SELECT",
                                        New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                  New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                  New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                  New SqlParameter("@StartDate", dtpLogisDate.fnGetStartDate),
                                                  New SqlParameter("@EndDate", dtpLogisDate.fnGetEndDate),
                                                  New SqlParameter("@SearchKeyword", txtLogisKeyword.Text)
                                              })

            lvPaymentLogis.BeginUpdate()
            lvPaymentLogis.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' 이벤트 처리기(Background작업)에서 ProgressBar 를 UPDATE
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Not Int(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    With lvPaymentLogis.Items.Add("", 0)

                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("MemberNo").ToString

                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("NickName").ToString)

                        If dr("Mobile1").ToString.Length > 0 Then
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        End If

                        .SubItems.Add(dr("LogisType").ToString)
                        .SubItems.Add(dr("LogisName").ToString)
                        .SubItems.Add(dr("LogisNumber").ToString)

                        .SubItems.Add(dr("RcvName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("RcvMobile").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(dr("RcvAddress").ToString)
                        .SubItems.Add(dr("ProductName").ToString)

                        .SubItems.Add(RcUserLib.fnFormatDate(dr("SendDate")))

                        ' Completed deliveries show a completion date and a receiver name.
                        ' Otherwise two empty subitems are added so EtcMemo still lands in the
                        ' last column.
                        If dr("DeliveryCompTF") Then
                            .SubItems.Add(RcUserLib.fnFormatDate(dr("DeliveryCompDate")))
                            .SubItems.Add(dr("DeliveryName").ToString)
                        Else
                            .SubItems.Add("")
                            .SubItems.Add("")
                        End If

                        .SubItems.Add(dr("EtcMemo").ToString)

                    End With

                Next
            End If

            stLogis.fnClear()
            stLogis.fnSetText1(dt.Rows.Count & "건")


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            lvPaymentLogis.EndUpdate()
            Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Builds the point-history list, then a four-row summary list (header, earned, deducted, net)
    ''' from tallies gathered in the same loop.
    ''' </summary>
    Private Sub UpdateList_Point()

        Try
            Cursor = Cursors.WaitCursor

            ' The member group and point-division filters come from the combo boxes' selected
            ' values through RcCode.fnGetComboValue.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_SELECT",
                                        New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                  New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                  New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                  New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupPoint)),
                                                  New SqlParameter("@PointDiv", RcCode.fnGetComboValue(cboPointDiv)),
                                                  New SqlParameter("@StartDate", dtpPointDate.fnGetStartDate),
                                                  New SqlParameter("@EndDate", dtpPointDate.fnGetEndDate)
                                              })

            lvPaymentMemberPoint.BeginUpdate()
            lvPaymentMemberPoint.Items.Clear()

            ' Counts and point sums for the summary rows. The sums are Long so that adding many
            ' rows is less likely to overflow.
            Dim intPlus As Integer = 0
            Dim lngPlusPoint As Long = 0
            Dim intMinus As Integer = 0
            Dim lngMinusPoint As Long = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' 이벤트 처리기(Background작업)에서 ProgressBar 를 UPDATE
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Not Int(intWorkRate) = ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    With lvPaymentMemberPoint.Items.Add("", 0)

                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("MemberNo").ToString

                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr("NickName").ToString)

                        If dr("Mobile1").ToString.Length > 0 Then
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        End If

                        ' The sign of MemberPoint sets the kind: 0 is a reset and is not counted,
                        ' positive is earned, negative is used. For example, rows of 500, -200 and
                        ' 0 give intPlus 1 / 500 and intMinus 1 / 200.
                        If CInt(dr("MemberPoint")) = 0 Then
                            .SubItems.Add("초기화").ForeColor = Color.MediumSeaGreen
                        ElseIf CInt(dr("MemberPoint")) > 0 Then
                            .SubItems.Add("적립").ForeColor = Color.OrangeRed
                            intPlus += 1 : lngPlusPoint += CLng(dr("MemberPoint"))
                        Else
                            .SubItems.Add("사용").ForeColor = Color.DodgerBlue
                            ' Negated so the deducted total is stored as a positive amount. That
                            ' lets the net row below subtract it: 500 - 200 = 300.
                            intMinus += 1 : lngMinusPoint += CLng(dr("MemberPoint")) * -1
                        End If

                        .SubItems.Add(dr("PointDepositTitle").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("MemberPoint").ToString))

                        ' Balance and expiry columns apply only to earned rows that have a
                        ' positive month count. Both tests are always evaluated because And does
                        ' not short-circuit.
                        If CInt(dr("ExpireDate")) > 0 And CInt(dr("MemberPoint")) > 0 Then
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("PointBalance").ToString))
                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "yyyy-MM-dd HH:mm"))
                            .SubItems.Add(dr("ExpireDate").ToString & "개월")
                            ' The expiry date is RegDate plus ExpireDate months. For example,
                            ' ExpireDate 12 gives the same day one year after registration.
                            .SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("RegDate")).AddMonths(dr("ExpireDate"))))
                        Else
                            ' Rows without expiry still fill all four slots, with the registration
                            ' time kept in its place, so EtcMemo stays aligned.
                            .SubItems.Add("")
                            .SubItems.Add(RcUserLib.fnFormatDateTime(dr("RegDate"), "yyyy-MM-dd HH:mm"))
                            .SubItems.Add("")
                            .SubItems.Add("")
                        End If

                        .SubItems.Add(dr("EtcMemo").ToString)

                    End With

                Next
            End If

            ' The summary list is rebuilt only after the detail loop, because its values come from
            ' the tallies above.
            lvPaymentMemberPointStatus.BeginUpdate()
            lvPaymentMemberPointStatus.Items.Clear()

            With lvPaymentMemberPointStatus.Items.Add("", 3)

                .UseItemStyleForSubItems = False
                ' A bold, light-yellow header row; its two blank subitems are colored too, so the
                ' whole row is highlighted.
                .Text = "합계 금액"
                .BackColor = Color.LightYellow
                .Font = New Font(.Font.Name, .Font.Size, FontStyle.Bold)

                .SubItems.Add("").BackColor = Color.LightYellow
                .SubItems.Add("").BackColor = Color.LightYellow

            End With

            With lvPaymentMemberPointStatus.Items.Add("", 0)

                .UseItemStyleForSubItems = False
                .Text = "적립"

                .SubItems.Add(intPlus.ToString)
                .SubItems.Add(RcUserLib.fnFormatComma(lngPlusPoint.ToString)).ForeColor = Color.OrangeRed

            End With

            With lvPaymentMemberPointStatus.Items.Add("", 0)

                .UseItemStyleForSubItems = False
                .Text = "차감"

                .SubItems.Add(intMinus.ToString)
                .SubItems.Add(RcUserLib.fnFormatComma(lngMinusPoint.ToString)).ForeColor = Color.DodgerBlue

            End With

            With lvPaymentMemberPointStatus.Items.Add("", 0)

                .UseItemStyleForSubItems = False
                .Text = "합계"

                .SubItems.Add("")
                ' Net points equal earned minus deducted. Reset rows add nothing to either side.
                .SubItems.Add(RcUserLib.fnFormatComma((lngPlusPoint - lngMinusPoint).ToString)).Font = New Font(.Font.Name, .Font.Size, FontStyle.Bold)

            End With


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            ' Both lists are ended here so neither stays frozen after an exception.
            lvPaymentMemberPoint.EndUpdate() : lvPaymentMemberPointStatus.EndUpdate()
            Cursor = Cursors.Default
        End Try


    End Sub


    ''' <summary>
    ''' Every account-tab filter change, refresh and search goes through the same update_list call.
    ''' </summary>
    Private Sub dtpAccountDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAccountDate.DateValueChanged
        update_list()
    End Sub

    Private Sub btnAccountRefresh_Click(sender As Object, e As EventArgs) Handles btnAccountRefresh.Click
        update_list()
    End Sub

    Private Sub txtAccountKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtAccountKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnAccountSearch_Click(sender As Object, e As EventArgs) Handles btnAccountSearch.Click
        update_list()
    End Sub

    Private Sub btnAccountInAdd_Click(sender As Object, e As EventArgs) Handles btnAccountInAdd.Click
        sbAccountAdd(True)
    End Sub


    ''' <summary>
    ''' Opens the account entry dialog in the mode given by blnInOutTF (True from the in-add button,
    ''' False from the out-add button). The list is refreshed only when the dialog returns OK; Using
    ''' disposes the dialog either way.
    ''' </summary>
    Private Sub sbAccountAdd(blnInOutTF As Boolean)

        Try

            Using frmSub As New frmAccountAdd(blnInOutTF)
            If frmSub.ShowDialog() = DialogResult.OK Then
                update_list()
            End If
            End Using


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    Private Sub btnAccountOutAdd_Click(sender As Object, e As EventArgs) Handles btnAccountOutAdd.Click
        sbAccountAdd(False)
    End Sub

    Private Sub btnAccountModify_Click(sender As Object, e As EventArgs) Handles btnAccountModify.Click
        sbAccountModify()
    End Sub

    Private Sub lvPaymentAccount_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentAccount.DoubleClick
        sbAccountModify()
    End Sub

    ''' <summary>
    ''' Opens the editor that matches the selected account entry. It needs both a nonzero
    ''' intAccountKey and a selected item before it does anything.
    ''' </summary>
    Private Sub sbAccountModify()

        If intAccountKey = 0 Or lvPaymentAccount.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("수정할 거래를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Try
            ' DealDiv is read from the DataRow that the selected item's Tag wraps.
            Dim intDealDiv As Integer = RcCode.fnCtype(lvPaymentAccount.SelectedItems(0).Tag).fnCodeRow("DealDiv")

            ' DealDiv 1 opens the account dialog by key. DealDiv 2 opens the member payment
            ' editor, but only with VARS_PERMIT_INFO_ADD_TF set. DealDiv 3 opens the stock editor.
            ' Any other value does nothing.
            If intDealDiv = 1 Then
                Using frmSub As New frmAccountAdd(intAccountKey)
                If frmSub.ShowDialog() = DialogResult.OK Then
                    update_list()
                End If
                End Using

            ElseIf intDealDiv = 2 Then

                ' 권한 체크
                If Not VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF Then
                    Call FUNC_MSGBOX.ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation) : Exit Sub
                End If

                ' The member payment editor gets the parent form, intMemberKey and intAccountKey;
                ' the list reloads only when it returns True.
                If FUNC_MEMBER.fnMemberPaymentModify(Me.ParentForm, intMemberKey, intAccountKey) Then update_list()

            ElseIf intDealDiv = 3 Then
                ' The stock editor gets only intAccountKey and, like the others, triggers a reload
                ' only when it returns True.
                If FUNC_STOCK.fnAccountStockModify(intAccountKey) Then update_list()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try


    End Sub

End Class
