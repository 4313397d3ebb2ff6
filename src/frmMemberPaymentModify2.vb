' Edits a single member payment record, loads it and shows, for membership products, its
' coupon-use and delay histories. On load the combos are filled, permission flags enable or hide
' buttons, and update_payment reads the payment row. Which fields are editable depends on product
' type and on whether the payment came through a terminal or online gateway. Saving goes through
' sbSave, which validates, writes the payment and then the shop change. The coupon and delay
' buttons open other dialogs and then reload the parts that changed. Load snapshots held in fields
' let btnOk_Click log each field that changed.
Imports RiverControl

Public Class frmMemberPaymentModify2

    ''' <summary>
    ''' Starts as the constructor argument, but update_payment replaces it with the MemberKey of the
    ''' loaded row on a full load.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    Private strMemberFax As String = ""

    ''' <summary>
    ''' Key of the payment being edited; every query and save in this form is scoped by it.
    ''' </summary>
    Private intMemberPaymentKey As Integer = 0
    ''' <summary>
    ''' Shop key as loaded; sbSave and btnOk_Click compare the combo against it to decide whether a
    ''' shop update and its log entry are needed.
    ''' </summary>
    Private intModifyShopKey As Integer = 0
    Private intProductKey As Integer = 0
    Private intProductType As Integer = 0
    ''' <summary>
    ''' Snapshots of the membership values, refreshed on every update_payment call (full or
    ''' partial), so btnOk_Click logs changes against the latest reload rather than the first load.
    ''' </summary>
    Private strStartDate As String = ""
    Private strLimitDate As String = ""
    Private intLimitCount As Integer = 0
    Private intLimitTime As Integer = 0
    ''' <summary>
    ''' Electronic receipt code from the row; btneReceiptView_Click creates and caches one when it
    ''' is empty.
    ''' </summary>
    Private strEReceiptCode As String = ""

    ''' <summary>
    ''' Selection caches set by the list SelectedIndexChanged handlers; zero means nothing is
    ''' selected and blocks modify and remove.
    ''' </summary>
    Private intMemberAttendKey As Integer = 0
    Private intTableYear As Integer = 0
    Private intMemberDelayKey As Integer = 0

    ''' <summary>
    ''' Stays False until the combos and permissions are set up, so rsModal_CheckedChanged ignores
    ''' changes made during initialisation.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Keeps only the keys here; all loading waits for the Load event so the controls exist and
    ''' permissions are applied first.
    ''' </summary>
    Public Sub New(InMemberKey As Integer, InMemberPaymentKey As Integer)
        InitializeComponent()
        intMemberKey = InMemberKey
        intMemberPaymentKey = InMemberPaymentKey
    End Sub

    ''' <summary>
    ''' The order matters: combos must be filled before update_payment selects values in them, and
    ''' sbInitPermit runs before update_payment so its per-product-type button disabling overrides
    ''' the permission-based enabling.
    ''' </summary>
    Private Sub frmMemberPaymentModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCombo()

        ' 권한 설정
        Call sbInitPermit()

        FORM_LOAD_COMPLETE_TF = True

        ' 내역 업데이트
        Call update_payment(True)

    End Sub

    ''' <summary>
    ''' When shown modeless, the rsModal toggle is hidden and a message box takes its place.
    ''' </summary>
    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If Not Modal Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Skipped in the designer because it reads global session flags. Only a few of these flags
    ''' touch controls: info-add permission enables OK and the add and modify buttons, info-remove
    ''' permission enables the two remove buttons, and print-form permission shows the print button.
    ''' </summary>
    Private Sub sbInitPermit()
        If Not DesignMode Then
            Dim blnAdminTF As Boolean = VARS.VARS_ADMIN_TF
            Dim blnLoginPermitTF As Boolean = VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And
                Not VARS_MENUUSE.VARS_ADMIN_PERMIT_TF
            Dim blnUseCompanyTF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
            Dim blnMenuCompanyTF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
            Dim blnUseLockerTF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
            Dim blnMenuLockerTF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
            Dim blnUsePaymentTF As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF
            Dim blnMenuMemberPaymentTF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            Dim blnMenuSaleTF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF
            Dim intPermitRent As Integer = VARS.VARS_PAYMENT_RENT_COUNT
            Dim intPermitService As Integer = VARS.VARS_PAYMENT_SERVICE_COUNT
            Dim blnUseMemoTF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
            Dim blnMenuMemoTF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
            Dim blnUseReserveTF As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
            Dim blnMenuReserveTF As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF
            Dim blnUseCounseTF As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
            Dim blnMenuCounselTF As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF
            Dim blnUseAttendTF As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
            Dim blnMenuAttendTF As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF
            Dim blnUsePointTF As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
            Dim blnMenuPointTF As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF
            Dim blnUseFileTF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
            Dim blnMenuFileTF As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF
            Dim blnUseFileCountTF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
            Dim blnUseLogisTF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
            Dim blnMenuLogisTF As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
            Dim blnMenuLogisHistoryTF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF
            Dim blnMemberAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            Dim blnMemberRemove As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
            Dim blnInfoAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnAttendAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnCouponUseAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnCouponUseModify.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnPaymentDelayAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnPaymentDelayModify.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            Dim blnInfoRemove As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
            btnCouponUseRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
            btnPaymentDelayAddRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
            Dim blnUseSmsTF As Boolean = VARS_MENUUSE.VARS_SMS_TF
            Dim blnUseExcelTF As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
            Dim blnUsePrintTF As Boolean = VARS_MENUUSE.VARS_PRINT_TF
            Dim blnPrintFormTF As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF
            btnPrintForm.Enabled = VARS_MENUUSE.VARS_PRINT_FORM_TF
            btnPrintForm.Visible = VARS_MENUUSE.VARS_PRINT_FORM_TF
            Dim blnMenuPaymentTF As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
            Dim blnMenuStatusTF As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF
            Dim blnMenuProductTF As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
            Dim blnUseStockTF As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
            Dim blnMenuStockTF As Boolean = VARS_MENUUSE.VARS_MENU_STOCK_TF
            Dim blnUseAgentTF As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
            Dim blnMenuAgentTF As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF
            Dim blnMenuAccountTF As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
            Dim blnUseNoneMemberTF As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF
            Dim blnCidOpenTF As Boolean = VARS_CID.VAR_CID_OPEN
            Dim intKakaoSenderKeyCount As Integer = VARS.VARS_KAKAO_SENDER_KEY.Length
            Dim blnTestMode As Boolean = VARS.VARS_LOGIN_TEST_MODE_TF
        End If
    End Sub

    ''' <summary>
    ''' The shop combo and its label appear only when there is more than one item in the list, which
    ''' then hides the form title. The shop of the current session is preselected when its key is
    ''' positive, until update_payment selects the payment's own shop.
    ''' </summary>
    Private Sub sbInitCombo()
        Call FUNC_COMBO.fnSetAutoComboShop(cboShopKey, "")
        If cboShopKey.Items.Count > 1 Then
            If VARS.VARS_SHOP_KEY > 0 Then
                cboShopKey.fnSetKey("") = CStr(VARS.VARS_SHOP_KEY)
            End If
            lblShopKey.Visible = True
            cboShopKey.Visible = True
            lblFormTitle.Visible = False
        End If

        Call FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "")

        Call FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        ' The payment user list gets a placeholder entry as its first item.
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)

    End Sub

    ''' <summary>
    ''' With True it loads every field from the payment row; with False it only refreshes the
    ''' membership part (dates, remaining count and time, memo, payment user, locks and gateway
    ''' label). Callers after coupon or delay changes pass False so unsaved edits to prices and
    ''' payment details stay on screen. Each row overwrites the fields, so with several rows the
    ''' last one wins.
    ''' </summary>
    Private Sub update_payment(Optional blnAllUpdateTF As Boolean = True)
        Try
            Me.Cursor = Cursors.WaitCursor

            ' 데이터 로드
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT", {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey)})
            ' The shared dt table is overwritten here and again by update_coupon and update_delay,
            ' so it holds only the result of the latest query.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    If blnAllUpdateTF Then
                        intMemberKey = CInt(dr.Item("MemberKey"))
                        strMemberName = CStr(dr.Item("MemberName"))
                        strMemberMobile = CStr(dr.Item("Mobile1"))
                        strMemberFax = CStr(dr.Item("FaxNum"))
                        intModifyShopKey = CInt(dr.Item("ShopKey"))

                        intProductKey = CInt(dr.Item("ProductKey"))
                        intProductType = CInt(dr.Item("ProductType"))

                        ' Type 0 locks the dates and both remaining fields. Types 1 to 4 unlock
                        ' the dates. Type 2 also unlocks the remaining count, type 3 the remaining
                        ' time, and type 4 relabels the limit date. Any other value leaves the
                        ' control states as they were.
                        Select Case intProductType
                            Case 0 ' 판매
                                txtProductType.Text = "판매"
                                txtProductType.ForeColor = Color.MediumSeaGreen
                                dtpStartDate.Enabled = False
                                dtpLimitDate.Enabled = False
                                nudRemainCount.Enabled = False
                                nudRemainTime.Enabled = False
                            Case 1 ' 기간제
                                txtProductType.Text = "기간"
                                txtProductType.ForeColor = Color.DodgerBlue
                                dtpStartDate.Enabled = True
                                dtpLimitDate.Enabled = True
                                nudRemainCount.Enabled = False
                                nudRemainTime.Enabled = False
                            Case 2 ' 쿠폰제
                                txtProductType.Text = "쿠폰"
                                txtProductType.ForeColor = Color.OrangeRed
                                dtpStartDate.Enabled = True
                                dtpLimitDate.Enabled = True
                                nudRemainCount.Enabled = True
                                nudRemainTime.Enabled = False
                            Case 3 ' 시간제
                                txtProductType.Text = "시간"
                                txtProductType.ForeColor = Color.Violet
                                dtpStartDate.Enabled = True
                                dtpLimitDate.Enabled = True
                                nudRemainCount.Enabled = False
                                nudRemainTime.Enabled = True
                            Case 4 ' 대여
                                txtProductType.Text = "대여"
                                txtProductType.ForeColor = Color.DarkOrange
                                lblLimitDate.Text = "대여 기간"
                                dtpStartDate.Enabled = True
                                dtpLimitDate.Enabled = True
                                nudRemainCount.Enabled = False
                                nudRemainTime.Enabled = False
                        End Select

                        cboShopKey.fnSetKey("") = CStr(intModifyShopKey)
                        txtProductName.Text = dr.Item("ProductName").ToString()

                        If CBool(dr.Item("TaxFreeTF")) Then
                            txtTaxFreeTF.Text = "(과세)"
                            txtTaxFreeTF.ForeColor = Color.MediumSeaGreen
                        Else
                            txtTaxFreeTF.Text = "(면세)"
                            txtTaxFreeTF.ForeColor = Color.OrangeRed
                        End If

                        ' Options load only for a real product key; otherwise the option combo is
                        ' disabled, though a stored option name is still shown as text.
                        If CInt(dr.Item("ProductKey")) > 0 Then
                            Call FUNC_COMBO.fnSetAutoComboProductOption(cboProductOption, "옵션 선택", CInt(dr.Item("ProductKey")))
                        Else
                            cboProductOption.Enabled = False
                        End If
                        If dr.Item("OptionName").ToString.Length > 0 Then
                            cboProductOption.Text = dr.Item("OptionName").ToString()
                        End If

                        txtPayCount.SetMoneyValue = CStr(dr.Item("PayCount"))
                        ' Items with StockTF set get a locked quantity field.
                        If CBool(dr.Item("StockTF")) Then
                            txtPayCount.Enabled = False
                        End If

                        txtSalePrice.SetMoneyValue = CStr(dr.Item("SalePrice"))
                        lblSalePrice.Text = "(" + RcUserLib.fnFormatComma(CStr(dr.Item("SalePrice"))) + "원)"

                        txtPayPrice.SetMoneyValue = CStr(dr.Item("PayPrice"))
                        lblPayPrice.Text = "(" + RcUserLib.fnFormatComma(CStr(dr.Item("PayPrice"))) + "원)"

                        txtUnPayPrice.SetMoneyValue = CStr(dr.Item("UnPayPrice"))
                        lblUnPayPrice.Text = "(" + RcUserLib.fnFormatComma(CStr(dr.Item("UnPayPrice"))) + "원)"

                        txtPayPoint.SetMoneyValue = CStr(dr.Item("PayPoint"))
                        lblPayPoint.Text = "(" + RcUserLib.fnFormatComma(CStr(dr.Item("PayPoint"))) + "P)"

                        txtInPrice.SetMoneyValue = CStr(dr.Item("ProductPriceIn"))

                        dtpSellDate.Value = CDate(dr.Item("SellDate"))
                        dtpSellTime.Value = CDate(dr.Item("SellDate"))
                        ' The pay method is set before the bank because changing it fires
                        ' cboPayMethod_SelectedIndexChanged, which clears and refills cboBank for
                        ' that method.
                        cboPayMethod.Text = dr.Item("PayMethod").ToString()
                        cboBank.Text = dr.Item("PayBank").ToString()
                        ' If setting the text leaves the first entry (the placeholder) selected,
                        ' the stored bank name is added as an extra entry with code -1 and
                        ' selected, so a value not in the standard list still shows.
                        If cboBank.SelectedIndex = 0 Then
                            cboBank.Items.Add(New RcCode(dr.Item("PayBank").ToString(), -1))
                            cboBank.Text = dr.Item("PayBank").ToString()
                        End If
                        ' The install value is converted to Integer and then to a string because
                        ' the combo is keyed by strings.
                        cboCreditInstall.fnSetKey("") = CStr(CInt(dr.Item("CreditInstall")))
                        strEReceiptCode = dr.Item("eReceiptCode").ToString()
                        chkCashReceiptTF.Checked = CBool(dr.Item("CashReceiptTF"))
                        chkTaxReceiptTF.Checked = CBool(dr.Item("TaxReceiptTF"))
                        chkCashCreditTF.Checked = CBool(dr.Item("CashCreditTF"))
                        dtpPayDate.Value = CDate(dr.Item("PayDate"))
                        dtpPayTime.Value = CDate(dr.Item("PayDate"))

                    End If

                    ' 회원권 정보
                    strStartDate = RcUserLib.fnFormatDate(dr.Item("StartDate"))
                    strLimitDate = RcUserLib.fnFormatDate(dr.Item("LimitDate"))
                    intLimitCount = CInt(dr.Item("RemainCount"))
                    intLimitTime = CInt(dr.Item("RemainTime"))

                    dtpStartDate.Value = CDate(dr.Item("StartDate"))
                    dtpLimitDate.Value = CDate(dr.Item("LimitDate"))

                    ' Values outside the ranges tested here are shown as 0 instead of being
                    ' assigned. For example, a RemainCount of 3000 displays as 0, while -5
                    ' displays as -5.
                    If dr.Item("RemainCount") > -31 And dr.Item("RemainCount") < 2501 Then
                        nudRemainCount.Value = CDec(dr.Item("RemainCount"))
                    Else
                        nudRemainCount.Value = 0
                    End If
                    If dr.Item("RemainTime") > -31 And dr.Item("RemainTime") < 10001 Then
                        nudRemainTime.Value = CDec(dr.Item("RemainTime"))
                    Else
                        nudRemainTime.Value = 0
                    End If
                    ' LimitMinuteTF decides whether the remaining time is shown in minutes or
                    ' hours; the number itself is not converted.
                    If CBool(dr.Item("LimitMinuteTF")) Then
                        lblRemainTime.Text = "분"
                    Else
                        lblRemainTime.Text = "시간"
                    End If

                    txtEtcMemo.Text = dr.Item("EtcMemo").ToString()
                    cboPaymentUserName.Text = CStr(dr.Item("PaymentUserName"))

                    If intMemberKey = -1 Then
                        ' 미지정은 무조건 수납금액 수정 못하게
                        txtUnPayPrice.Enabled = False
                    End If
                    ' A payment with a terminal key or an online order id has its amount, method,
                    ' bank, installments and pay date/time locked. The cash receipt box is locked
                    ' only if it is already checked, so a receipt can still be added but not
                    ' removed.
                    If CInt(dr.Item("KsCatKey")) > 0 Or dr.Item("InnoPayMoid").ToString.Length > 0 Then
                        txtPayPrice.Enabled = False
                        cboPayMethod.Enabled = False
                        cboBank.Enabled = False
                        cboCreditInstall.Enabled = False
                        dtpPayDate.Enabled = False
                        dtpPayTime.Enabled = False
                        If chkCashReceiptTF.Checked Then
                            chkCashReceiptTF.Enabled = False
                        End If
                    End If
                    ' The terminal key is checked first, so a row with both a terminal key and an
                    ' online id shows as a terminal payment.
                    If CInt(dr.Item("KsCatKey")) > 0 Then
                        txtPgName.Text = "단말기 결제"
                        txtPgName.ForeColor = Color.MediumSeaGreen
                    Else
                        If dr.Item("InnoPayMoid").ToString.Length > 0 Then
                            txtPgName.Text = "온라인 결제"
                            txtPgName.ForeColor = Color.MediumSeaGreen
                        Else
                            txtPgName.Text = "결제 모듈 미연동"
                            txtPgName.ForeColor = Color.Silver
                        End If
                    End If


                Next
            End If

            ' 회원권일 경우
            If intProductType = 1 Or
                intProductType = 2 Or
                intProductType = 3 Or
                intProductType = 4 Then
                ' Period products (1) cannot add coupon use; coupon and time products (2, 3)
                ' cannot add attendance. Rentals (4) keep both buttons as the permissions left
                ' them.
                If intProductType = 1 Then
                    btnCouponUseAdd.Enabled = False
                ElseIf intProductType = 2 Or intProductType = 3 Then
                    btnAttendAdd.Enabled = False

                End If
                Call update_coupon()

                ' 연기내역 업데이트
                Call update_delay()
            Else
                ' For non-membership products the side panel is hidden and the form narrows by the
                ' panel width plus 8 pixels, so the remaining layout has no gap.
                pnlMembershipInfo.Visible = False
                Me.Size = New Size(Me.Size.Width - pnlMembershipInfo.Size.Width - 8, Me.Size.Height)
            End If

        Catch ex As Exception
            ' The report includes the user key and payment key so the failing record can be found.
            fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " + VARS.VARS_LOGIN_USER_KEY.ToString() + "; " + intMemberPaymentKey.ToString())
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Refills the attendance/coupon list for this member and payment. Each item's Tag holds the
    ''' source row, which the list's fnSelectKey reads when a row is selected.
    ''' </summary>
    Private Sub update_coupon()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' 데이터 로드
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_COUPON", {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey),
                                            New SqlClient.SqlParameter("@ProductType", 0)})


            ' BeginUpdate is paired with EndUpdate in Finally, so the list repaints again even if
            ' the query or a row fails.
            lvAttendCoupon.BeginUpdate()
            lvAttendCoupon.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvAttendCoupon.Items.Add("", 0)
                        ' Without this, the ListView would ignore the weekday subitem's own
                        ' ForeColor and use the item's style.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = RcUserLib.fnFormatDate(dr.Item("AttendDate"))
                        .SubItems.Add(RcUserLib.fnFormatWeekday(CDate(dr.Item("AttendDate")))).ForeColor = RcUserLib.fnFormatWeekdayColor(CDate(dr.Item("AttendDate")), False)
                        .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr.Item("AttendDate")), "HH:mm"))
                        ' A use count of 0 shows as a blank cell instead of "0".
                        If CInt(dr.Item("UseCount")) = 0 Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(dr.Item("UseCount").ToString()))
                        End If
                        .SubItems.Add(dr.Item("AttendResult").ToString())
                    End With

                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvAttendCoupon.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Refills the delay/extension list. DelayDiv True is a postponement with a date range; False
    ''' is an extension with no range. Both show the day count with a day suffix, e.g. DelayDays 7
    ''' shows "7일".
    ''' </summary>
    Private Sub update_delay()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' 데이터 로드
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_DELAY_SELECT", {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey)})

            lvMemberDelay.BeginUpdate()
            lvMemberDelay.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvMemberDelay.Items.Add("", 0)

                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        If CBool(dr.Item("DelayDiv")) Then
                            .Text = "연기"
                            .ForeColor = Color.DodgerBlue
                            .SubItems.Add(dr.Item("DelayName").ToString())
                            ' The range shows the full start date and only month-day for the end
                            ' to keep the column short.
                            .SubItems.Add(RcUserLib.fnFormatDate(CDate(dr.Item("DelayStartDate"))) + "~" + RcUserLib.fnFormatDateTime(CDate(dr.Item("DelayEndDate")), "MM-dd"))
                        Else
                            .Text = "연장"
                            .ForeColor = Color.OrangeRed
                            .SubItems.Add(dr.Item("DelayName").ToString())
                            .SubItems.Add("")
                        End If
                        .SubItems.Add(dr.Item("DelayDays").ToString() + "일")
                    End With

                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvMemberDelay.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Disables the main panel and both buttons first so they cannot be clicked again while
    ''' messages are open. On a failed check it returns without re-enabling them; sbSave does that.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Quantity 0 is rejected and anything above 1000 is rejected, so 1000 passes and 1001
        ' fails.
        If txtPayCount.GetMoneyValue = 0 Then
            FUNC_MSGBOX.ShowMsg("수량이 0입니다. 수량은 최소 1을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtPayCount.GetMoneyValue > 1000 Then
            FUNC_MSGBOX.ShowMsg("수량은 1000 미만의 숫자로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' Choosing both receipt types is allowed only after the user confirms; answering No
        ' cancels the save.
        If chkCashReceiptTF.Checked And chkTaxReceiptTF.Checked Then
            If FUNC_MSGBOX.ShowMsg("현금영수증과 세금계산서를 동시에 선택하였습니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' After a successful save, a general update entry is logged, followed by one entry per changed
    ''' field, comparing against the snapshots from the latest update_payment. The shop entry is
    ''' added only when the shop combo is visible.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If sbSave() Then
            fnAddWorking(WORK_UPDATE, "상품 판매 내역 수정(" + txtProductName.Text + ")", intMemberKey, intMemberPaymentKey, 0, 0, False)

            If cboShopKey.Visible And intModifyShopKey <> cboShopKey.fnGetSelectedKey Then
                fnAddWorking(WORK_UPDATE, "매장 수정(" + VARS_COMBO.fnGetShopName(intModifyShopKey) + "→" + cboShopKey.Text + ")", intMemberKey, intMemberPaymentKey, 0, 0, False)
            End If
            If strStartDate <> RcUserLib.fnFormatDate(dtpStartDate.Value) Then
                fnAddWorking(WORK_UPDATE, "이용시작 수정(" + strStartDate + "→" + RcUserLib.fnFormatDate(dtpStartDate.Value) + ")", intMemberKey, intMemberPaymentKey, 0, 0, False)
            End If
            If strLimitDate <> RcUserLib.fnFormatDate(dtpLimitDate.Value) Then
                fnAddWorking(WORK_UPDATE, "이용종료 수정(" + strLimitDate + "→" + RcUserLib.fnFormatDate(dtpLimitDate.Value) + ")", intMemberKey, intMemberPaymentKey, 0, 0, False)
            End If
            ' The Integer snapshot is compared with the Decimal control value, so a change from 5
            ' to 4 logs "5→4".
            If intLimitCount <> nudRemainCount.Value Then
                fnAddWorking(WORK_UPDATE, "남은쿠폰 수정(" + intLimitCount.ToString() + "→" + nudRemainCount.Value.ToString() + ")", intMemberKey, intMemberPaymentKey, 0, 0, False)
            End If
            If intLimitTime <> nudRemainTime.Value Then
                fnAddWorking(WORK_UPDATE, "남은시간 수정(" + intLimitTime.ToString() + "→" + nudRemainTime.Value.ToString() + ")", intMemberKey, intMemberPaymentKey, 0, 0, False)
            End If
            FUNC_MSGBOX.ShowMsg("상품 판매 정보가 수정되었습니다.", MsgBoxStyle.Information)
            Me.DialogResult = DialogResult.OK
            ' A modal dialog closes through DialogResult; a modeless form must be closed
            ' explicitly.
            If Not Me.Modal Then Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when validation passes and both database calls complete; on any exception
    ''' it reports and returns False. The Finally re-enables the controls that fnFormValidCheck
    ''' disabled.
    ''' </summary>
    Private Function sbSave() As Boolean

        ' 닫기전 체크리스트
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return False
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The bank value depends on the method. Bank transfer takes code 2 of the selected
            ' bank, only if a real bank is chosen. Card takes the card name and the installment
            ' key. Other takes the selected text. Any other method sends an empty string.
            ' Installments default to 1 for non-card methods.
            Dim strPayBankValue As String = ""
            Dim intPayCreditValue As Integer = 1
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strPayBankValue = CStr(RcCode.fnCtype(cboBank.SelectedItem).fnCode(2))
                End If
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                strPayBankValue = RcCode.fnGetComboTextValue(cboBank)
                intPayCreditValue = cboCreditInstall.fnGetSelectedKey
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "기타" Then
                strPayBankValue = RcCode.fnGetComboTextValue(cboBank)
            Else
                strPayBankValue = ""
            End If

            ' Combines the date picker's date with the time picker's hour and minute and drops the
            ' seconds, so a time of 14:37:52 is saved as 14:37.
            Dim dtmSellDate As New Date(dtpSellDate.Value.Year, dtpSellDate.Value.Month, dtpSellDate.Value.Day, dtpSellTime.Value.Hour, dtpSellTime.Value.Minute, 0)
            Dim dtmPayDate As New Date(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayTime.Value.Hour, dtpPayTime.Value.Minute, 0)


            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT", {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                            New SqlClient.SqlParameter("@OptionName", RcCode.fnGetComboTextValue(cboProductOption)),
                                            New SqlClient.SqlParameter("@PayCount", txtPayCount.GetMoneyValue),
                                            New SqlClient.SqlParameter("@SalePrice", txtSalePrice.GetMoneyValue),
                                            New SqlClient.SqlParameter("@PayPoint", txtPayPoint.GetMoneyValue),
                                            New SqlClient.SqlParameter("@PayPrice", txtPayPrice.GetMoneyValue),
                                            New SqlClient.SqlParameter("@UnPayPrice", txtUnPayPrice.GetMoneyValue),
                                            New SqlClient.SqlParameter("@InPrice", txtInPrice.GetMoneyValue),
                                            New SqlClient.SqlParameter("@PayMethod", cboPayMethod.Text),
                                            New SqlClient.SqlParameter("@PayBank", strPayBankValue),
                                            New SqlClient.SqlParameter("@CreditInstall", intPayCreditValue),
                                            New SqlClient.SqlParameter("@SellDate", dtmSellDate),
                                            New SqlClient.SqlParameter("@PayDate", dtmPayDate),
                                            New SqlClient.SqlParameter("@StartDate", dtpStartDate.Value),
                                            New SqlClient.SqlParameter("@LimitDate", dtpLimitDate.Value),
                                            New SqlClient.SqlParameter("@RemainCount", nudRemainCount.Value),
                                            New SqlClient.SqlParameter("@RemainTime", nudRemainTime.Value),
                                            New SqlClient.SqlParameter("@CashReceiptTF", chkCashReceiptTF.Checked),
                                            New SqlClient.SqlParameter("@TaxReceiptTF", chkTaxReceiptTF.Checked),
                                            New SqlClient.SqlParameter("@CashCreditTF", chkCashCreditTF.Checked),
                                            New SqlClient.SqlParameter("@PaymentUserName", RcCode.fnGetComboTextValue(cboPaymentUserName)),
                                            New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text)
                                            })

            ' 샵 정보는 나중에 변경
            If intModifyShopKey <> cboShopKey.fnGetSelectedKey Then
                ' Runs only when the selected shop differs from the loaded one. Because it comes
                ' after the main call, a failure in the main call leaves the shop unchanged.
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_SHOP", {
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey),
                                                New SqlClient.SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey)
                                                })
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
            Return False
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

        Return True
    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' With no receipt code, an 8-character random code is generated, stored on the payment and
    ''' cached, so later clicks reuse it; the page is then opened with that code.
    ''' </summary>
    Private Sub btneReceiptView_Click(sender As Object, e As EventArgs) Handles btneReceiptView.Click
        Try
            ' 영수증 코드 생성
            If strEReceiptCode.Length = 0 Then
                Dim strNewCode As String = RcUserLib.fnGetRandomString(8, False)
                Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_ERECEIPT", {
                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey),
                                    New SqlClient.SqlParameter("@eReceiptCode", strNewCode)}))
                strEReceiptCode = strNewCode
            End If

            ' 전자영수증 열기
            If strEReceiptCode.Length > 0 Then
                RcUserLib.fnShowWebPage(String.Format("https://ereceipt.example/{0}", strEReceiptCode))
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The form is printed only after the current edits are saved, so the printout matches the
    ''' database.
    ''' </summary>
    Private Sub btnPrintForm_Click(sender As Object, e As EventArgs) Handles btnPrintForm.Click
        If sbSave() Then
            Call fnMemberFormPrint(Me.ParentForm, intMemberKey, strMemberName, strMemberMobile, strMemberFax, intMemberPaymentKey, 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Adds an attendance with the current time for this payment; only the coupon list is reloaded
    ''' afterwards.
    ''' </summary>
    Private Sub btnAttendAdd_Click(sender As Object, e As EventArgs) Handles btnAttendAdd.Click
        If Not fnMemberAttendAdd(Me, intMemberKey, 0, Now, intMemberPaymentKey) Then Exit Sub

        ' 출석 쿠폰 내역
        Call update_coupon()
    End Sub

    ''' <summary>
    ''' After a new coupon use, the membership part is reloaded (partial update) so the remaining
    ''' count matches, and then the list.
    ''' </summary>
    Private Sub btnCouponUseAdd_Click(sender As Object, e As EventArgs) Handles btnCouponUseAdd.Click
        Try
            Dim childForm As New frmMemberCouponUseAdd(intMemberKey, intMemberPaymentKey, 0)
            If childForm.ShowDialog() = DialogResult.OK Then
                ' 판매내역
                Call update_payment(False)

                ' 출석 쿠폰 내역
                Call update_coupon()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCouponUseModify_Click(sender As Object, e As EventArgs) Handles btnCouponUseModify.Click
        sbCouponUseModify()
    End Sub

    Private Sub lvAttendCoupon_DoubleClick(sender As Object, e As EventArgs) Handles lvAttendCoupon.DoubleClick
        sbCouponUseModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click. It needs a cached attendance key and then
    ''' opens the coupon dialog in edit mode for that entry. Only the list is reloaded afterwards,
    ''' not the remaining count.
    ''' </summary>
    Private Sub sbCouponUseModify()
        If intMemberAttendKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim childForm As New frmMemberCouponUseAdd(intMemberKey, intMemberPaymentKey, intMemberAttendKey)
            If childForm.ShowDialog() = DialogResult.OK Then
                ' 출석 쿠폰 내역
                Call update_coupon()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removal needs both the attendance key and its table year. After success the cached key is
    ''' reset to 0 so a new selection is required before the next modify or remove.
    ''' </summary>
    Private Sub btnCouponUseRemove_Click(sender As Object, e As EventArgs) Handles btnCouponUseRemove.Click
        If intMemberAttendKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 차감 내역을 삭제하시겠습니까? 삭제시 차감된 쿠폰은 복원되지 않습니다." + vbCrLf +
                    "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Exit Sub
        End If

        If Not fnMemberAttendRemove(intMemberAttendKey, intTableYear) Then Exit Sub

        intMemberAttendKey = 0
        fnAddWorking(WORK_DELETE, "회원 쿠폰 차감 삭제", intMemberKey, intMemberPaymentKey, 0, 0, False)

        ' 출석 쿠폰 내역
        Call update_coupon()
    End Sub

    ''' <summary>
    ''' Delays apply only to membership types 1 to 4. After a delay is added, the membership dates
    ''' are reloaded first, then the delay list.
    ''' </summary>
    Private Sub btnPaymentDelayAdd_Click(sender As Object, e As EventArgs) Handles btnPaymentDelayAdd.Click
        If intProductType <> 1 And
            intProductType <> 2 And
            intProductType <> 3 And
            intProductType <> 4 Then
            FUNC_MSGBOX.ShowMsg("선택한 상품은 회원권 상품이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Not fnMemberPaymentDelayAdd(Me, intMemberKey, intMemberPaymentKey) Then Exit Sub

        ' 판매내역
        Call update_payment(False)

        ' 연기내역
        Call update_delay()
    End Sub

    Private Sub btnPaymentDelayModify_Click(sender As Object, e As EventArgs) Handles btnPaymentDelayModify.Click
        sbMemberDelayModify()
    End Sub

    Private Sub lvMemberDelay_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberDelay.DoubleClick
        sbMemberDelayModify()
    End Sub

    ''' <summary>
    ''' Needs a cached delay key. After a successful edit it reloads the membership dates and the
    ''' delay list, because a delay can change them.
    ''' </summary>
    Private Sub sbMemberDelayModify()
        If intMemberDelayKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Not fnMemberPaymentDelayModify(ParentForm, intMemberKey, intMemberDelayKey) Then Exit Sub

        ' 판매내역
        Call update_payment(False)
        Call update_delay()
    End Sub

    ''' <summary>
    ''' Requires both a cached key and a visible selection, so a stale key with no selected row is
    ''' rejected.
    ''' </summary>
    Private Sub btnPaymentDelayAddRemove_Click(sender As Object, e As EventArgs) Handles btnPaymentDelayAddRemove.Click
        If intMemberDelayKey = 0 Or lvMemberDelay.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 연기 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" + vbCrLf +
                    "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Exit Sub
        End If

        If Not fnMemberPaymentDelayRemove(intMemberKey, intMemberDelayKey) Then Exit Sub

        intMemberDelayKey = 0

        ' 판매내역
        Call update_payment(False)
        Call update_delay()
    End Sub

    ''' <summary>
    ''' Returns early while the pay method list is still empty during setup. Each known method
    ''' clears cboBank and refills it with a placeholder plus its own list. Only card enables
    ''' installments, and any other method disables both combos.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        If cboPayMethod.Items.Count = 0 Then Exit Sub

        Try
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = True
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "기타" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboPayEtc(cboBank, "기타 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
            Else
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' A checked cash-credit box locks the pay method. The bank stays enabled only when the box is
    ''' clear and the method is bank transfer or card, so the other method's list is disabled here.
    ''' </summary>
    Private Sub chkCashCreditTF_CheckedChanged() Handles chkCashCreditTF.CheckedChanged
        cboPayMethod.Enabled = Not chkCashCreditTF.Checked
        cboBank.Enabled = Not chkCashCreditTF.Checked And (RcCode.fnGetComboValue(cboPayMethod) = "무통장" Or RcCode.fnGetComboValue(cboPayMethod) = "카드")

    End Sub

    ''' <summary>
    ''' Caches the selected entry's keys; the modify and remove actions read these fields, not the
    ''' list selection.
    ''' </summary>
    Private Sub lvAttendCoupon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendCoupon.SelectedIndexChanged
        intMemberAttendKey = CInt(lvAttendCoupon.fnSelectKey("AttendKey"))
        intTableYear = CInt(lvAttendCoupon.fnSelectKey("TableYear"))
    End Sub

    Private Sub lvMemberDelay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberDelay.SelectedIndexChanged
        intMemberDelayKey = CInt(lvMemberDelay.fnSelectKey("DelayKey"))
    End Sub


    ''' <summary>
    ''' After load, clearing the toggle sets DialogResult to No, which ends a modal dialog.
    ''' </summary>
    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If Not rsModal.Checked Then
                Me.DialogResult = DialogResult.No
            End If
        End If
    End Sub
End Class
