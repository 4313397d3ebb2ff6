' Shows a refund form for a single member payment and records the refund. The constructor stores
' the member and payment keys. Load fills the combos, applies the OK-button permission and sets up
' the side member panel. Then update_payment copies the payment row into fields and read-only
' boxes, and sbUpdateRefundPrice proposes the refund point and price amounts. The checkbox toggles
' and the percentage deduction buttons rerun that calculation. OK runs sbSave, which validates the
' input, inserts the refund through a stored procedure, and can then print a receipt and send push
' notifications.
Imports RiverControl

Public Class frmMemberRefundAdd

    ''' <summary>
    ''' Starts as the constructor argument and is replaced by the MemberKey column of the loaded
    ''' row. The insert, the receipt and the work log all use the replaced value.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim strMemberName As String = ""
    Dim strMemberFax As String = ""
    Dim intMemberPaymentKey As Integer = 0
    Dim intProductKey As Integer = 0
    Dim intProductType As Integer = 0
    ''' <summary>
    ''' Original quantity. fnFormValidCheck rejects a refund quantity above it; an equal quantity
    ''' passes.
    ''' </summary>
    Dim intPayCount As Integer = 0
    Dim intPriceUnPay As Integer = 0
    Dim intPricePay As Integer = 0
    Dim intPricePoint As Integer = 0
    ''' <summary>
    ''' SalePrice + UnPayPrice + PayPrice from the row, e.g. 10,000 + 0 + 90,000 = 100,000. It is
    ''' the base for the percentage deductions and for the pro-rata price, while full-refund mode
    ''' uses intPricePay alone.
    ''' </summary>
    Dim intPriceAll As Integer = 0
    ''' <summary>
    ''' Passed to PrintReceipt. It stays True if no row was loaded.
    ''' </summary>
    Dim blnTaxFreeTF As Boolean = True
    ''' <summary>
    ''' Start and limit dates of the payment, read only by the pro-rata branch. Until update_payment
    ''' overwrites them, both hold the moment the form was built.
    ''' </summary>
    Dim dtpStartDate As Date = Now
    Dim dtpLimitDate As Date = Now
    Dim intLimitCount As Integer = 0
    Dim intLimitTime As Integer = 0
    ''' <summary>
    ''' A value above 0 makes validation show a notice that the card or cash receipt must be
    ''' cancelled separately. It never blocks the save.
    ''' </summary>
    Dim intKsCatKey As Integer = 0

    ''' <summary>
    ''' sbUpdateRefundPrice does nothing while this is False, so CheckedChanged events raised before
    ''' Load reaches this point compute nothing.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Only stores the keys. Nothing is queried until the Load event.
    ''' </summary>
    Public Sub New(MemberKey As Integer, MemberPaymentKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        intMemberKey = MemberKey
        intMemberPaymentKey = MemberPaymentKey
    End Sub

    ''' <summary>
    ''' The order matters: combos must be filled before the user name is chosen from them, and the
    ''' flag must be set before the explicit recalculation at the end.
    ''' </summary>
    Private Sub frmMemberRefundAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCombo()
        sbInitPermit()
        cboPaymentUserName.Text = VARS_LOGIN_USER_NAME
        chkPrintTF.Checked = My.Settings.CONFIG_PRINT_RECEIPT_TF
        UcSideMemberInfo1.sbSetMemberInfo("A", intMemberKey)
        UcSideMemberInfo1.sbSetSmsSend("환불 알림", True)

        FORM_LOAD_COMPLETE_TF = True
        Call update_payment()
        ' Recalculates after every field from the row is set. A recalculation fired from inside
        ' update_payment (via rcCalDay) could run before intPayCount, intPricePay, the dates and
        ' the other later fields are copied.
        sbUpdateRefundPrice()
    End Sub

    ''' <summary>
    ''' Of the values gathered here, only VARS_PERMIT_INFO_ADD_TF changes the form: without it the
    ''' OK button is disabled and hidden, so no refund can be saved. In the designer the method
    ''' returns at once.
    ''' </summary>
    Private Sub sbInitPermit()
        If Me.DesignMode Then Exit Sub
        Dim MENU_ADMIN_TF As Boolean = VARS.VARS_ADMIN_TF
        Dim MENU_USER_TF As Boolean = VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False
        Dim MENU_COMPANY_TF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim MENU_MY_COMPANY_TF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim MENU_LOCKER_TF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim MENU_MY_LOCKER_TF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim MENU_PAYMENT_TF As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim MENU_MEMBER_PAYMENT_TF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        Dim MENU_MEMBER_PAYMENT_SHOW_TF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim PAYMENT_RENT_COUNT As Integer = VARS.VARS_PAYMENT_RENT_COUNT
        Dim PAYMENT_SERVICE_COUNT As Integer = VARS.VARS_PAYMENT_SERVICE_COUNT
        Dim MENU_MEMO_TF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim MENU_MY_MEMO_TF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim MENU_RESERVE_TF As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
        Dim MENU_MY_RESERVE_TF As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF
        Dim MENU_COUNSEL_TF As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
        Dim MENU_MY_COUNSEL_TF As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF
        Dim MENU_ATTEND_TF As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
        Dim MENU_MY_ATTEND_TF As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF
        Dim MENU_POINT_TF As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
        Dim MENU_MY_POINT_TF As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF
        Dim MENU_FILE_TF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim MENU_MY_FILE_TF As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF
        Dim MENU_INQUIRY_TF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim MENU_LOGIS_TF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
        Dim MENU_MY_LOGIS_TF As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim MENU_FC_TF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim btnMemberAddTF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        Dim btnMemberRemoveTF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
        Dim btnPermitAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Dim turnOffAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        Dim btnPermitSendSms As Boolean = VARS_MENUUSE.VARS_SMS_TF
        Dim btnPermitExcel As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
        Dim btnPermitPrint As Boolean = VARS_MENUUSE.VARS_PRINT_TF
        Dim btnPermitPrintForm As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF
        Dim MENU_ADMIN_PAYMENT_TF As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        Dim MENU_ADMIN_STATUS_TF As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF
        Dim MENU_ADMIN_PRODUCT_TF As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
        Dim MENU_ADMIN_STOCK_USE_TF As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
        Dim MENU_ADMIN_STOCK_TF As Boolean = VARS_MENUUSE.VARS_MENU_STOCK_TF
        Dim MENU_ADMIN_AGENT_USE_TF As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
        Dim MENU_ADMIN_AGENT_TF As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF
        Dim MENU_ADMIN_ACCOUNT_TF As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
        Dim MENU_NON_MEMBER_TF As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF
        Dim CID_SHOW_TF As Boolean = VARS_CID.VAR_CID_OPEN
        Dim SMS_USE_TF_SHOW As Boolean = VARS.VARS_KAKAO_SENDER_KEY.Length
        Dim TEST_TF As Boolean = VARS.VARS_LOGIN_TEST_MODE_TF
    End Sub

    Private Sub sbInitCombo()
        Call FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)
    End Sub

    ''' <summary>
    ''' Loads the payment chosen by intMemberPaymentKey, with the login user and the all-member and
    ''' all-group flags as extra procedure inputs, and fills both the display boxes and the fields
    ''' used by the calculation and the insert.
    ''' </summary>
    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' 상품정보
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                           New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                           New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                           New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey))
            If dt.Rows.Count > 0 Then
                ' Every row writes the same boxes and fields, so with several rows the last one
                ' wins. With no rows the boxes stay empty and the fields keep their defaults.
                For Each row As DataRow In dt.Rows
                    intMemberKey = row("MemberKey")
                    strMemberName = row("MemberName")
                    strMemberFax = row("FaxNum")
                    intProductKey = row("ProductKey")
                    intProductType = row("ProductType")
                    txtProductName.Text = row("ProductName").ToString()
                    txtOptionName.Text = row("OptionName").ToString()
                    txtPayCount.Text = RcUserLib.fnFormatComma(row("PayCount"))
                    txtSalePrice.Text = RcUserLib.fnFormatComma(row("SalePrice"))
                    txtUnPayPrice.Text = RcUserLib.fnFormatComma(row("UnPayPrice"))
                    txtPayPoint.Text = RcUserLib.fnFormatComma(row("PayPoint"))
                    txtPayPrice.Text = RcUserLib.fnFormatComma(row("PayPrice"))
                    intPriceAll = (row("SalePrice") + row("UnPayPrice") + row("PayPrice"))
                    blnTaxFreeTF = row("TaxFreeTF")
                    txtPayMethod.Text = row("PayMethod").ToString()
                    ' 납부일자
                    txtPayDate.Text = RcUserLib.fnFormatDateTime(row("PayDate"), "yyyy-MM-dd HH:mm")
                    ' 만기일자
                    txtLimitDate.Text = RcUserLib.fnFormatDate(row("LimitDate"))
                    ' 남은 지점쿠폰
                    Select Case intProductType
                        ' If rcCalDay was checked, clearing it raises its CheckedChanged handler,
                        ' which disables rcCeiling and switches the calculation to full-refund
                        ' mode.
                        Case 0
                            txtRemainCount.Text = ""
                            rcCalDay.Checked = False
                        Case 1
                            txtRemainCount.Text = ""
                        Case 2
                            txtRemainCount.Text = row("RemainCount") & "회"
                        Case 3
                            ' The same RemainTime value gets the suffix 시간 when LimitMinuteTF is
                            ' true and 분 otherwise.
                            If row("LimitMinuteTF") Then
                                txtRemainCount.Text = row("RemainTime") & "시간"
                            Else
                                txtRemainCount.Text = row("RemainTime") & "분"
                            End If
                        Case 4
                            txtRemainCount.Text = ""
                    End Select

                    ' The proposed refund quantity defaults to the whole original quantity.
                    txtRefundCount.SetMoneyValue = row("PayCount")
                    cboPayMethod.Text = row("PayMethod").ToString()

                    intPayCount = row("PayCount")
                    intPriceUnPay = row("UnPayPrice")
                    intPricePoint = row("PayPoint")
                    intPricePay = row("PayPrice")
                    ' Casting a database null to Date or Integer throws. The Catch then reports
                    ' it, and the fields after the failing column keep their earlier values.
                    dtpStartDate = row("StartDate")
                    dtpLimitDate = row("LimitDate")
                    intLimitCount = row("RemainCount")
                    intLimitTime = row("RemainTime")
                    intKsCatKey = row("KsCatKey")
                Next
            End If

        Catch ex As Exception
            ' The report carries the login user key and payment key so the failing load can be
            ' identified.
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " & VARS.VARS_LOGIN_USER_KEY & "; " & intMemberPaymentKey)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Locks the panel and both buttons before checking. It returns False with them still locked,
    ''' so the caller must unlock them. On True they stay locked until sbSave's Finally.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtRefundCount.GetMoneyValueInt > intPayCount Then
            Call FUNC_MSGBOX.ShowMsg("환불 수량이 원결제 수량보다 클 수 없습니다.", vbExclamation)
            Return False
        End If

        ' Both amounts at 0 is allowed only if the user answers Yes. The refund quantity is not
        ' part of this check.
        If txtRefundPrice.GetMoneyValueInt = 0 And txtRefundPoint.GetMoneyValueInt = 0 Then
            If FUNC_MSGBOX.ShowMsg("환불 금액이 0원입니다. 그래도, 계속하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.No Then
                Return False
            End If
        End If

        If intKsCatKey > 0 Then
            Call FUNC_MSGBOX.ShowMsg("신용카드 결제 또는 현금영수증을 발행한 거래입니다. 환불시 카드 취소 및 현금영수증 취소는 별도로 처리해 주셔야 합니다.", vbInformation)
        End If

        Return True
    End Function

    ''' <summary>
    ''' The work log, the message and the dialog result happen only when sbSave returned True.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If sbSave() Then
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원 환불(" & txtProductName.Text & ")", intMemberKey, intMemberPaymentKey, 0, 0, False)
            Call FUNC_MSGBOX.ShowMsg("환불 처리가 완료되었습니다.", vbInformation)
            ' Setting DialogResult on a form shown modally closes it, so Close is needed only when
            ' the form was shown modelessly.
            DialogResult = Windows.Forms.DialogResult.OK
            If Me.Modal = False Then Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True once the insert procedure returned a value above 0, even if printing then
    ''' throws. bResult is already True when the outer Catch reports the error.
    ''' </summary>
    Private Function sbSave() As Boolean
        Dim bResult As Boolean = False

        ' Undoes the locking done inside fnFormValidCheck, since the Finally below is not reached
        ' on this path.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return False
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim strCardName As String = ""
            ' For bank transfer, the third code of the selected bank item is stored, and only when
            ' a bank value above 0 is chosen. For card, the chosen card's text is stored. Any
            ' other method stores an empty name.
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strCardName = RcCode.fnCtype(cboBank.SelectedItem).fnCode(2)
                End If
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                strCardName = RcCode.fnGetComboTextValue(cboBank)
            Else
                strCardName = ""
            End If

            ' Date comes from one picker and hour and minute from the other, with seconds forced
            ' to 0; a time of 14:35:50 is stored as 14:35:00.
            Dim dateRefund As New Date(dtpRefundDate.Value.Year, dtpRefundDate.Value.Month, dtpRefundDate.Value.Day, dtpRefundTime.Value.Hour, dtpRefundTime.Value.Minute, 0)
            ' The amounts sent are the edited refund boxes, not the original payment values, and
            ' PayMethod is the combo's text rather than its value.
            Dim intReturn As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_REFUND_INSERT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey),
                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                                New SqlClient.SqlParameter("@OptionName", txtOptionName.Text),
                                                New SqlClient.SqlParameter("@PayCount", txtRefundCount.GetMoneyValueInt),
                                                New SqlClient.SqlParameter("@SalePrice", txtRefundSale.GetMoneyValueInt),
                                                New SqlClient.SqlParameter("@PayPoint", txtRefundPoint.GetMoneyValueInt),
                                                New SqlClient.SqlParameter("@PayPrice", txtRefundPrice.GetMoneyValueInt),
                                                New SqlClient.SqlParameter("@PayMethod", cboPayMethod.Text),
                                                New SqlClient.SqlParameter("@PayBank", strCardName),
                                                New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                                New SqlClient.SqlParameter("@SellDate", dateRefund),
                                                New SqlClient.SqlParameter("@CashReceiptTF", chkCashReceiptTF.Checked),
                                                New SqlClient.SqlParameter("@TaxReceiptTF", chkTaxReceiptTF.Checked),
                                                New SqlClient.SqlParameter("@PaymentUserName", RcCode.fnGetComboTextValue(cboPaymentUserName)),
                                                New SqlClient.SqlParameter("@PointCancelTF", chkPointCancelTF.Checked),
                                                New SqlClient.SqlParameter("@ServiceEndTF", chkServiceEndTF.Checked),
                                                New SqlClient.SqlParameter("@SendSmsTF", UcSideMemberInfo1.fnGetSmsSendTF()))
            If intReturn > 0 Then
                bResult = True

                If chkPrintTF.Checked Then
                    ' The KSNET printer is used only when KSNET is valid and its print setting is
                    ' on. Otherwise a receipt document is printed.
                    If VARS_KSNET.VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        Dim ksPrint As New KsNetPrint(Me.Handle)

                        ksPrint.fnSetMemberKey = intMemberKey
                        ksPrint.strProductTitle = txtProductName.Text
                        ksPrint.strPayUserName = RcCode.fnGetComboTextValue(cboPaymentUserName)
                        ksPrint.intAmount = txtRefundPrice.GetMoneyValueInt

                        ' The refund moment is passed as yyMMddHHmmss, e.g. 14:35 on the chosen
                        ' day becomes the two-digit year, month, day, then 143500.
                        ksPrint.fnKsNetPrintWithoutTran("Y1", dateRefund.ToString("yyMMddHHmmss"))
                    Else
                        ' The amount is negated so the receipt shows a refund: a 50,000 refund
                        ' prints as -50,000.
                        Dim printCard As New PrintReceipt(intMemberKey, txtProductName.Text, txtOptionName.Text, 0, 0, (txtRefundPrice.GetMoneyValueInt * -1), blnTaxFreeTF, dateRefund, cboPayMethod.Text, RcCode.fnGetComboTextValue(cboPaymentUserName), 0, 0, False)
                        printCard.sbPrintDocument()
                    End If
                End If

                ' Test-mode logins never send push notifications.
                If VARS.VARS_LOGIN_TEST_MODE_TF = False Then
                    ' IIf evaluates both branches, so fnGetMemberMobile is called even when a name
                    ' exists. The mobile is shown only when the name is empty.
                    Dim strMsg As String = IIf(UcSideMemberInfo1.fnGetMemberName().Length > 0, UcSideMemberInfo1.fnGetMemberName(), UcSideMemberInfo1.fnGetMemberMobile()) & "님의 " & txtProductName.Text & " " & txtRefundPrice.Text & "원이 환불되었습니다."
                    ' 푸시 알림
                    Dim srvRegId As String = ""

                    ' The staff push target comes from the GcmRegId code of the selected payment
                    ' user, when that code exists. A typed-in name with no selection leaves it
                    ' empty.
                    If cboPaymentUserName.SelectedIndex > -1 Then
                        If RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCodeExists("GcmRegId") Then
                            srvRegId = RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCode("GcmRegId").ToString()
                        End If
                    End If

                    ' Push failures are swallowed here so they cannot turn a saved refund into an
                    ' error report.
                    Try
                        Dim fcm As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)

                        ' PUSH_NEWPAY_TF 1 or 3 notifies the login admin's registration id, and 2
                        ' or 3 notifies the staff member. The same message goes to both.
                        If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And
                        (VARS_AUTOSMS.PUSH_NEWPAY_TF = 1 Or VARS_AUTOSMS.PUSH_NEWPAY_TF = 3) Then
                            fcm.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "회원 환불", strMsg, Nothing)
                        End If

                        ' The staff push is skipped when its id equals the admin id, so the same
                        ' device is not notified twice under setting 3.
                        If srvRegId.Length > 0 And
                        VARS.VARS_LOGIN_USER_REGID_ADMIN <> srvRegId And
                        (VARS_AUTOSMS.PUSH_NEWPAY_TF = 2 Or VARS_AUTOSMS.PUSH_NEWPAY_TF = 3) Then
                            fcm.SendNotify(srvRegId, "회원 환불", strMsg, Nothing)
                        End If
                    Catch ex As Exception
                    End Try
                End If


            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after both success and failure, undoing the locking from fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

        Return bResult

    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deduction is rounded up from (intPriceAll + intPricePoint) times the percentage: 100,000 +
    ''' 10,000 at 5% gives 5,500, and 12,345 at 5% is 617.25, stored as 618.
    ''' </summary>
    Private Sub btnSale5per_Click(sender As Object, e As EventArgs) Handles btnSale5per.Click
        txtRefundSale.SetMoneyValue = Math.Ceiling(((intPriceAll + intPricePoint) * 5) / 100)
        sbUpdateRefundPrice()
    End Sub

    Private Sub btnSale10per_Click(sender As Object, e As EventArgs) Handles btnSale10per.Click
        txtRefundSale.SetMoneyValue = Math.Ceiling(((intPriceAll + intPricePoint) * 10) / 100)
        sbUpdateRefundPrice()
    End Sub

    Private Sub btnSale15per_Click(sender As Object, e As EventArgs) Handles btnSale15per.Click
        txtRefundSale.SetMoneyValue = Math.Ceiling(((intPriceAll + intPricePoint) * 15) / 100)
        sbUpdateRefundPrice()
    End Sub

    Private Sub btnSale20per_Click(sender As Object, e As EventArgs) Handles btnSale20per.Click
        txtRefundSale.SetMoneyValue = Math.Ceiling(((intPriceAll + intPricePoint) * 20) / 100)
        sbUpdateRefundPrice()
    End Sub

    Private Sub btnSale25per_Click(sender As Object, e As EventArgs) Handles btnSale25per.Click
        txtRefundSale.SetMoneyValue = Math.Ceiling(((intPriceAll + intPricePoint) * 25) / 100)
        sbUpdateRefundPrice()
    End Sub

    ''' <summary>
    ''' The other buttons differ only in the percentage; the 30% button turns 110,000 into a
    ''' deduction of 33,000.
    ''' </summary>
    Private Sub btnSale30per_Click(sender As Object, e As EventArgs) Handles btnSale30per.Click
        txtRefundSale.SetMoneyValue = Math.Ceiling(((intPriceAll + intPricePoint) * 30) / 100)
        sbUpdateRefundPrice()
    End Sub

    ''' <summary>
    ''' Pro-rata mode (rcCalDay) scales points and the full price by remaining days over the total
    ''' period. Only the price has the deduction taken off, and both may be cut to whole thousands.
    ''' Full-refund mode splits the deduction between points and PayPrice.
    ''' </summary>
    Private Sub sbUpdateRefundPrice()
        If FORM_LOAD_COMPLETE_TF Then
            Try
                Me.Cursor = Cursors.WaitCursor
                If rcCalDay.Checked Then
                    Dim intMoney As Long = 0
                    ' The ToString and CDate round trip drops the time of day, so only whole
                    ' calendar days count. A 30-day period gives 30 whatever the hours.
                    Dim intNotUse As Integer = Math.Abs(DateDiff(DateInterval.Day, CDate(dtpStartDate.ToString("yyyy-MM-dd")), CDate(dtpLimitDate.ToString("yyyy-MM-dd"))))
                    Dim intUse As Integer = 0

                    ' Days from today to the limit date when it is still ahead. A limit earlier
                    ' today, or past, leaves 0 so nothing is refunded pro rata.
                    If dtpLimitDate > Now Then
                        intUse = Math.Abs(DateDiff(DateInterval.Day, CDate(dtpLimitDate.ToString("yyyy-MM-dd")), CDate(Now.ToString("yyyy-MM-dd"))))
                    Else
                        intUse = 0
                    End If

                    ' 시작일과 만기일이 같다면, 시작일과 현재일의 차이가 일할 계산 기간이다.
                    If intNotUse = 0 Then
                        intNotUse = Math.Abs(DateDiff(DateInterval.Day, CDate(dtpStartDate.ToString("yyyy-MM-dd")), CDate(Now.ToString("yyyy-MM-dd"))))
                    End If

                    ' 결제 포인트를 차감
                    If intNotUse > 0 Then
                        ' Rounded to whole won only after multiplying, so the refund never exceeds
                        ' what was paid. Example: 100,000 points over 30 days with 10 left, 33,333.
                        intMoney = intPricePoint / intNotUse * intUse
                    Else
                        ' Only reached when start, limit and today are the same day. The full
                        ' amount is then refunded.
                        intMoney = intPricePoint
                    End If

                    ' 천원 절사
                    If rcCeiling.Checked Then intMoney = Math.Floor(intMoney / 1000) * 1000

                    ' Keeps a negative result at 0.
                    If intMoney < 0 Then
                        intMoney = 0
                    End If

                    ' The deduction is not subtracted from points in this branch.
                    txtRefundPoint.SetMoneyValue = intMoney

                    ' 결제금액 + 결제포인트를 차감
                    If intNotUse > 0 Then
                        ' This works on intPriceAll, the sum of SalePrice, UnPayPrice and
                        ' PayPrice. Example: 300,000 over 30 days with 10 left gives 100,000.
                        intMoney = intPriceAll / intNotUse * intUse
                    Else
                        ' Same zero-day rule as for points, applied to intPriceAll.
                        intMoney = intPriceAll
                    End If

                    ' 금액에서 환불 기본공제를 제외
                    intMoney = intMoney - txtRefundSale.GetMoneyValue

                    ' 천원 절사
                    If rcCeiling.Checked Then intMoney = Math.Floor(intMoney / 1000) * 1000

                    ' Floor rounds a negative toward more negative, e.g. -500 becomes -1,000, and
                    ' this clamp then makes it 0. A positive example: 100,000 minus a 5,500
                    ' deduction is 94,500, cut to 94,000 when rcCeiling is checked.
                    If intMoney < 0 Then
                        intMoney = 0
                    End If

                    txtRefundPrice.SetMoneyValue = intMoney
                Else
                    ' In full-refund mode the deduction is taken from points first, when the
                    ' points exceed it. Otherwise points are refunded in full and the whole
                    ' deduction comes off PayPrice, down to 0 as in the pro-rata branch.
                    If intPricePoint > txtRefundSale.GetMoneyValue Then
                        ' 포인트
                        ' 포인트 적립금을 우선 사용했다고 가정
                        txtRefundPoint.SetMoneyValue = intPricePoint - txtRefundSale.GetMoneyValue
                        ' Example: 10,000 points and a 5,500 deduction refund 4,500 points plus
                        ' all of intPricePay. rcCeiling is not applied in this branch.
                        txtRefundPrice.SetMoneyValue = intPricePay
                    Else
                        txtRefundPoint.SetMoneyValue = intPricePoint
                        ' Example: 5,500 points and a 5,500 deduction fall here, so all points are
                        ' refunded and 5,500 comes off PayPrice instead.
                        txtRefundPrice.SetMoneyValue = Math.Max(0, intPricePay - txtRefundSale.GetMoneyValue)
                    End If
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Recalculates so the thousand cut is applied or removed at once.
    ''' </summary>
    Private Sub rcCeiling_CheckedChanged() Handles rcCeiling.CheckedChanged
        sbUpdateRefundPrice()
    End Sub

    ''' <summary>
    ''' rcCeiling is usable only in pro-rata mode, the only branch that reads it. Its checked state
    ''' is kept while it is disabled.
    ''' </summary>
    Private Sub rcCalDay_CheckedChanged() Handles rcCalDay.CheckedChanged
        If rcCalDay.Checked Then
            rcCeiling.Enabled = True
        Else
            rcCeiling.Enabled = False
        End If

        sbUpdateRefundPrice()
    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        ' Guards against the event firing while the pay-method list is still empty.
        If cboPayMethod.Items.Count = 0 Then Exit Sub

        Try
            ' The bank list is rebuilt on each change, so the earlier bank or card choice is
            ' dropped.
            If RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
            ElseIf RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                cboBank.Enabled = True
            Else
                ' The list is left as it is, but sbSave reads cboBank only for the bank transfer
                ' and card methods.
                cboBank.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

End Class
