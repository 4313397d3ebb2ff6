' Shows sales recorded without a member as a colour-coded list view, and lets the user edit a sale
' or move it onto an existing or newly added member. The Load handler fills the filter combos and
' then raises a flag, and only after that flag is set does update_list run. update_list is also
' run by the date filter, the search button and successful edits. It passes the combo and date
' filters to a stored procedure and rebuilds every row from the result. Selecting a row stores its
' member, payment, transaction and KsCat keys in fields. The edit and convert handlers read those
' fields and treat a payment key of 0 as nothing selected.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcCode
Imports RiverControl.RcUserLib

Public Class frmNonMemberPaymentList

    ''' <summary>
    ''' Keys of the currently selected row, copied in by the SelectedIndexChanged handler. They stay
    ''' 0 until a row is selected.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim intPaymentKey As Integer = 0
    Dim intTransactionKey As Integer = 0
    Dim intKsCatKey As Integer = 0
    ''' <summary>
    ''' update_list exits at once while this is False, so list refreshes triggered during
    ''' construction are ignored until Load has filled the combos.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' The order matters: the combos must be filled before the flag is raised, or the first query
    ''' would read empty filters. The list is then loaded once explicitly, because refreshes fired
    ''' earlier were ignored.
    ''' </summary>
    Private Sub frmNonMemberPaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()
        FORM_LOAD_COMPLETE_TF = True
        Call update_list()
    End Sub
    ''' <summary>
    ''' The design-mode guard keeps the designer from reading runtime settings. Of everything read
    ''' here, only btnMemberNew.Enabled is changed on the form.
    ''' </summary>
    Private Sub sbInitPermit()
        If Me.DesignMode = True Then Exit Sub
        Dim VARS_ADMIN_TF As Boolean = VARS.VARS_ADMIN_TF
        Dim boolLoginPermit = VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False
        Dim VARS_USE_COMPANY_TF = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim VARS_MENU_COMPANY_TF = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim VARS_USE_LOCKER_TF = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim VARS_MENU_LOCKER_TF = VARS_MENUUSE.VARS_USE_LOCKER_TF

        Dim VARS_USE_PAYMENT_TF = VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim VARS_MENU_MEMBER_PAYMENT_TF = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        Dim VARS_USE_MENU_MEMBER_PAYMENT_TF = VARS_MENU_MEMBER_PAYMENT_TF And VARS_USE_PAYMENT_TF
        Dim VARS_PERMIT_PAYMENT_TF = VARS.VARS_PAYMENT_RENT_COUNT
        Dim VARS_PERMIT_PAYMENT_TIME_COUNT = VARS.VARS_PAYMENT_SERVICE_COUNT
        Dim VARS_USE_MEMO_TF = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim VARS_MENU_MEMO_TF = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim VARS_USE_RESERVE_TF = VARS_MENUUSE.VARS_USE_RESERVE_TF
        Dim VARS_MENU_RESERVE_TF = VARS_MENUUSE.VARS_MENU_RESERVE_TF

        Dim VARS_USE_COUNSEL_TF = VARS_MENUUSE.VARS_USE_COUNSEL_TF
        Dim VARS_MENU_COUNSEL_TF = VARS_MENUUSE.VARS_MENU_COUNSEL_TF

        Dim VARS_USE_ATTEND_TF = VARS_MENUUSE.VARS_USE_ATTEND_TF
        Dim VARS_MENU_ATTEND_TF = VARS_MENUUSE.VARS_MENU_ATTEND_TF

        Dim VARS_USE_POINT_TF = VARS_MENUUSE.VARS_USE_POINT_TF
        Dim VARS_MENU_POINT_TF = VARS_MENUUSE.VARS_MENU_POINT_TF
        Dim VARS_USE_MENU_POINT_TF = VARS_USE_POINT_TF And VARS_MENU_POINT_TF

        Dim VARS_USE_FILE_TF = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim VARS_MENU_FILE_TF = VARS_MENUUSE.VARS_MENU_FILE_TF
        Dim VARS_USE_HOMEPAGE_TF = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim VARS_USE_LOGIS_TF = VARS_MENUUSE.VARS_USE_LOGIS_TF
        Dim VARS_MENU_LOGIS_TF = VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim VARS_USE_MENU_LOGIS_TF = VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF
        Dim VARS_PERMIT_MEMBER_ADD_TF = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        ' Adding a new member from a non-member sale is only possible when the login has
        ' permission to add members.
        btnMemberNew.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        Dim VARS_PERMIT_MEMBER_REMOVE_TF = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
        Dim VARS_PERMIT_INFO_ADD_TF = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Dim VARS_PERMIT_INFO_REMOVE_TF = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        Dim VARS_SMS_TF = VARS_MENUUSE.VARS_SMS_TF
        Dim VARS_EXCEL_TF = VARS_MENUUSE.VARS_EXCEL_TF
        Dim VARS_PRINT_TF = VARS_MENUUSE.VARS_PRINT_TF
        Dim VARS_PRINT_FORM_TF = VARS_MENUUSE.VARS_PRINT_FORM_TF
        Dim VARS_MENU_PAYMENT_TF = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        Dim VARS_MENU_STATUS_TF = VARS_MENUUSE.VARS_MENU_STATUS_TF
        Dim VARS_MENU_PRODUCT_TF = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
        Dim VARS_USE_STOCK_TF = VARS_MENUUSE.VARS_USE_STOCK_TF
        Dim VARS_USE_MENU_STOCK_TF = VARS_MENUUSE.VARS_MENU_STOCK_TF
        Dim VARS_USE_AGENT_TF = VARS_MENUUSE.VARS_USE_AGENT_TF
        Dim VARS_USE_MENU_AGENT_TF = VARS_MENUUSE.VARS_MENU_AGENT_TF
        Dim VARS_USE_MENU_ACCOUNT_TF = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
        Dim VARS_USE_NONMEMBER_PAYMENT_TF = VARS_MENUUSE.VARS_USE_NONMEMBER_TF
        Dim VARS_CID_OPEN_TF = VARS_CID.VAR_CID_OPEN
        Dim VARS_USE_KAKAO_SENDER_KEY_LEN = VARS.VARS_KAKAO_SENDER_KEY.Length
        Dim VARS_LOGIN_TEST_MODE_TF = VARS.VARS_LOGIN_TEST_MODE_TF
    End Sub
    Private Sub sbInitCombo()
        ' The date picker starts on the current month, so the first load shows this month's sales.
        Call dtpPaymentDate.fnSetDateThisMonth()
        Call fnSetAutoComboLoginUserName(cboUserName, "수납자 선택", False)
        Call fnSetAutoComboProduct(cboProduct, "상품 선택")
        Call fnSetAutoComboPayMethod(cboPayMethod, "납부 방법")


    End Sub
    Private Sub sbInitCustomName()

    End Sub


    ''' <summary>
    ''' Rebuilds the whole list from the server on every call, using the current user, permission
    ''' flags and filters. The existing rows are discarded rather than merged.
    ''' </summary>
    Private Sub update_list()
        ' The date picker reports its first term while the form is being built, before the combos are filled.
        If Not FORM_LOAD_COMPLETE_TF Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The product combo can hold either a product or a group, and its RcCode "PType" tells
            ' which. "P" sends the selected key as @ProductKey with @GroupKey 0, and "G" does the
            ' reverse. Any other type sends 0 for both.
            Dim entG = 0
            Dim entP = 0
            If cboProduct.fnGetSelectedRcCode.fnCode("PType") = "P" Then
                entG = 0
                entP = cboProduct.fnGetSelectedKey
            ElseIf cboProduct.fnGetSelectedRcCode.fnCode("PType") = "G" Then
                entG = cboProduct.fnGetSelectedKey
                entP = 0
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberKey", -1),
                                            New SqlParameter("@UserName", fnGetComboTextValue(cboUserName)),
                                            New SqlParameter("@GroupKey", entG),
                                            New SqlParameter("@ProductKey", entP),
                                            New SqlParameter("@PayMethod", fnGetComboTextValue(cboPayMethod)),
                                            New SqlParameter("@SellStartDate", dtpPaymentDate.fnGetStartDate),
                                            New SqlParameter("@SellEndDate", dtpPaymentDate.fnGetEndDate)
                                            )

            Dim strTextMessage As String = ""
            Dim colorTextMessage As Color = Color.Black
            ' BeginUpdate suspends repainting while many rows and sub-items are added, and the
            ' Finally block always calls EndUpdate so the view repaints even after an error.
            lvNonMemberPaymentList.BeginUpdate()
            lvNonMemberPaymentList.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim items = lvNonMemberPaymentList.Items.Add("", 0)
                    items.UseItemStyleForSubItems = False
                    ' Each row keeps its DataRow wrapped in an RcCode as its Tag, so later code
                    ' can look up keys of the selected row without another query.
                    items.Tag = New RcCode("", dr)
                    items.Text = fnFormatDateTime(CDate(dr("SellDate")), "yyyy-MM-dd HH:mm")


                    ' A refund flag or a negative paid amount marks the row as a refund in silver,
                    ' whatever the product type. Otherwise ProductType 0 to 4 each get their own
                    ' label and colour.
                    If CBool(dr("RefundTF")) Or (CInt(dr("PayPrice")) < 0) Then
                        items.SubItems.Add("환불").ForeColor = Color.Silver
                    Else
                        Select Case CInt(dr("ProductType"))
                            Case 0
                                items.SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                            Case 1
                                items.SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2
                                items.SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3
                                items.SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4
                                items.SubItems.Add("대여").ForeColor = Color.DarkOrange
                        End Select
                    End If


                    ' The prefix and colour are reset for every row so that one row's status does
                    ' not carry over to the next.
                    strTextMessage = ""
                    colorTextMessage = Color.Black

                    Select Case CInt(dr("ProductType"))
                        Case 1
                            ' Today's date is built from a "yyyy-MM-dd" string, so it is midnight
                            ' today. A LimitDate equal to today at 00:00 is not less than that
                            ' value, so the row is not yet marked expired.
                            If CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                strTextMessage = "[만기] "
                                colorTextMessage = Color.DarkGray
                            End If
                        Case 2
                            ' Types 2 and 3 also expire when their remaining balance reaches zero.
                            ' For example, a type 2 row with a future LimitDate but RemainCount 0
                            ' still gets the expired prefix.
                            If (CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd"))) Or (dr("RemainCount") = 0) Then
                                strTextMessage = "[만기] "
                                colorTextMessage = Color.DarkGray
                            End If
                        Case 3
                            If (CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd"))) Or (dr("RemainTime") = 0) Then
                                strTextMessage = "[만기] "
                                colorTextMessage = Color.DarkGray
                            End If
                        Case 4
                            ' A returned type 4 item is marked returned whatever its date. An
                            ' unreturned one is marked overdue in orange-red only once LimitDate
                            ' is before today.
                            If dr("ReturnTF") = 1 Then
                                strTextMessage = "[반납] "
                                colorTextMessage = Color.DarkGray
                            ElseIf CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) And dr("ReturnTF") = 0 Then
                                strTextMessage = "[연체] "
                                colorTextMessage = Color.OrangeRed
                            End If


                    End Select

                    ' When the name is present, a row with ProductKey > 0 uses the status colour
                    ' chosen above. A row with no product key gets a fixed orchid colour instead.
                    If dr("ProductName").ToString.Length > 0 Then
                        If dr("ProductKey") > 0 Then
                            items.SubItems.Add(strTextMessage + dr("ProductName").ToString).ForeColor = colorTextMessage
                        Else
                            items.SubItems.Add(strTextMessage + dr("ProductName").ToString).ForeColor = Color.MediumOrchid
                        End If
                    Else
                        ' With no product name, a point payment gets its own label. A positive
                        ' ProductKey with no name shows that the product record has been deleted.
                        ' Otherwise the row is shown as a plain sales entry.
                        If dr("PayMethod").ToString = "포인트" Then
                            items.SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        ElseIf dr("ProductKey") > 0 Then
                            items.SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        Else
                            items.SubItems.Add("단순 매출 등록").ForeColor = Color.MediumOrchid
                        End If
                    End If

                    items.SubItems.Add(dr("OptionName").ToString)
                    items.SubItems.Add(dr("PayCount").ToString)
                    items.SubItems.Add(fnFormatComma(dr("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen
                    items.SubItems.Add(fnFormatComma(dr("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue
                    items.SubItems.Add(fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed

                    ' A credit sale fills the method cell plus three empty cells, matching the
                    ' four cells (method, bank, instalment, pay date) of the other branch. This
                    ' keeps later columns such as memo and receipts under the right headers.
                    If CBool(dr("CashCreditTF")) Then
                        items.SubItems.Add("외상").ForeColor = Color.Gray
                        items.SubItems.Add("")
                        items.SubItems.Add("")
                        items.SubItems.Add("")
                    Else

                        Select Case dr("PayMethod").ToString
                            Case "현금"
                                items.SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                            Case "카드"
                                items.SubItems.Add("카드").ForeColor = Color.OrangeRed
                            Case "무통장"
                                items.SubItems.Add("무통장").ForeColor = Color.DodgerBlue
                            Case Else
                                items.SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet
                        End Select
                        items.SubItems.Add(dr("PayBank").ToString)
                        If dr("PayMethod").ToString = "카드" Then
                            ' Card sales with CreditInstall above 1 show the month count, so 3 is
                            ' shown as "3개월". A value of 0 or 1 shows the lump-sum label.
                            If CInt(dr("CreditInstall")) > 1 Then
                                items.SubItems.Add(dr("CreditInstall").ToString & "개월").ForeColor = Color.DodgerBlue
                            Else
                                items.SubItems.Add("일시불")
                            End If
                        Else
                            items.SubItems.Add("")
                        End If
                        items.SubItems.Add(fnFormatDateTime(CDate(dr("PayDate")), "yyyy-MM-dd HH:mm"))
                    End If
                    items.SubItems.Add(dr("EtcMemo").ToString)
                    items.SubItems.Add(dr("eReceiptCode").ToString)
                    ' The receipt flags are used directly as Boolean conditions, with true shown
                    ' as issued in green and false as a red cross.
                    If dr("CashReceiptTF") Then
                        items.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                    Else
                        items.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    If dr("TaxReceiptTF") Then
                        items.SubItems.Add("발행").ForeColor = Color.MediumSeaGreen
                    Else
                        items.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If
                    items.SubItems.Add(dr("PaymentUserName").ToString)
                Next
            End If
        Catch ex As Exception
            ' Any failure while querying or filling is reported with the form's title. The rows
            ' added before the failure stay in the list.
            fnErrorReport(Me.Text, ex)
        Finally
            lvNonMemberPaymentList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Changing the date range refreshes the list at once. While the form is loading this does
    ''' nothing, because of the guard in update_list.
    ''' </summary>
    Private Sub dtpPaymentDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPaymentDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnPaymentSearch_Click(sender As Object, e As EventArgs) Handles btnPaymentSearch.Click
        Call update_list()
    End Sub

    Private Sub btnPaymentModify_Click(sender As Object, e As EventArgs) Handles btnPaymentModify.Click
        Call sbMemberPaymentModify()
    End Sub

    Private Sub lvNonMemberPaymentListr_DoubleClick(sender As Object, e As EventArgs) Handles lvNonMemberPaymentList.DoubleClick
        Call sbMemberPaymentModify()
    End Sub

    ''' <summary>
    ''' The edit dialog receives the selected member and payment keys, and the list is reloaded only
    ''' when it reports a change.
    ''' </summary>
    Private Sub sbMemberPaymentModify()
        If intPaymentKey = 0 Then
            Call ShowMsg("수정할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If FUNC_MEMBER.fnMemberPaymentModify(Me.ParentForm, intMemberKey, intPaymentKey) Then
            Call update_list()
        End If
    End Sub

    ''' <summary>
    ''' Links the selected non-member sale to an existing member. The change happens only after the
    ''' search dialog returns OK and the user confirms with the chosen member's name in the
    ''' question.
    ''' </summary>
    Private Sub btnMemberOld_Click(sender As Object, e As EventArgs) Handles btnMemberOld.Click
        If intPaymentKey = 0 Then
            Call ShowMsg("회원으로 변경할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim mfrm As New frmMemberSearch("")
            If mfrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                If ShowMsg("비회원 판매 내역을 " + mfrm.fnGetMemberName + " 회원의 판매 내역으로 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                    Call sbUpdatePaymentForMember(intPaymentKey, mfrm.fnGetMemberKey)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new member through fnMemberAdd and, if a positive key comes back, links the
    ''' selected sale to that member. A return of 0 or less leaves the sale untouched.
    ''' </summary>
    Private Sub btnMemberNew_Click(sender As Object, e As EventArgs) Handles btnMemberNew.Click
        If intPaymentKey = 0 Then
            Call ShowMsg("회원으로 변경할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' This local intMemberKey hides the field of the same name, so it holds the newly
            ' created member and not the selected row's member.
            Dim intMemberKey As Integer = fnMemberAdd(Me, My.Settings.CONFIG_MEMBER_ADD_MODE, 0, "")
            If intMemberKey > 0 Then
                Call sbUpdatePaymentForMember(intPaymentKey, intMemberKey)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sends the payment and member keys to the update procedure. A scalar result above 0 is taken
    ''' as success, which then logs the work entry and informs the user.
    ''' </summary>
    Private Sub sbUpdatePaymentForMember(intPayKey As Integer, intMemKey As Integer)
        Try
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_MEMBER" _
                                              , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                              , New SqlParameter("@PaymentKey", intPayKey) _
                                              , New SqlParameter("@MemberKey", intMemKey)
                                              )
            If intResult > 0 Then
                fnAddWorking(WORK_RUN, "판매 회원 변경 (비회원)", intMemKey, intPaymentKey, 0, 0, False)
                Call ShowMsg("비회원 판매가 회원 판매로 변경되었습니다.", MsgBoxStyle.Information)
                ' The refresh is left to the user, because after reloading the converted sale is
                ' no longer listed as a non-member sale, as the message warns.
                If ShowMsg("목록을 새로고침 하시겠습니까? 새로고침시 변경한 판매건은 회원거래로 변경되어 목록에 표시되지 않습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then update_list()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the keys of the selected row into the form fields, so the edit and convert actions
    ''' work on whatever row was selected last.
    ''' </summary>
    Private Sub lvPaymentPaymentList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvNonMemberPaymentList.SelectedIndexChanged
        intMemberKey = lvNonMemberPaymentList.fnSelectKey("MemberKey")
        intPaymentKey = lvNonMemberPaymentList.fnSelectKey("PaymentKey")
        intTransactionKey = lvNonMemberPaymentList.fnSelectKey("TransactionKey")
        intKsCatKey = lvNonMemberPaymentList.fnSelectKey("KsCatKey")
    End Sub
End Class
