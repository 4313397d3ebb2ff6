' Sells one service product to a member, or to a non-member when the key is -1: it lists products,
' derives the amount due from price, discount, unpaid part and points, then records the sale.
' Loading fills the combos, restores the member's last pay method and bank, and fills the product
' list. Product, option, coupon, point and pay-method changes all funnel into sbCalSumPrice, which
' keeps intProductPayPrice and the pay box current. OK runs fnFormValidCheck and splits the amount
' into cash or card. sbPaymentCheck may then ask the KsNetPrint terminal for approval before
' sbPayProcess writes the transaction, payment, deduction and point rows, prints a receipt and
' sends push notices. The pay-method string and price fields are class-level state written by the
' UI handlers and read when saving.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmMemberPaymentAddService
    Inherits frm00ShowDialog
    ''' <summary>
    ''' Member being sold to. -1 switches off the coupon and point deposit controls at load, and
    ''' only keys above 0 save the print setting after a sale.
    ''' </summary>
    Private intMemberKey As Integer = 0

    ''' <summary>
    ''' One of the labels "현금", "카드", "무통장" or "기타", set only by the pay-method buttons. The save
    ''' path compares against these exact strings, so a new label has to be handled in every If and
    ''' Select that tests them.
    ''' </summary>
    Private strPayMethod As String = "현금"
    ''' <summary>
    ''' Filled in btnOk_Click just before payment; one of this and intPayCredit is always set to 0
    ''' there, so their sum is the whole amount.
    ''' </summary>
    Private intPayCash As Integer = 0
    Private intPayCredit As Integer = 0
    ''' <summary>
    ''' Takes the product list price when the product's TaxFreeTF is false and 0 when it is true. It
    ''' is only passed on to the terminal as intAmountTaxFree.
    ''' </summary>
    Private intPriceTaxFree As Integer = 0
    ''' <summary>
    ''' Copied from the selected product and handed to PrintReceipt.
    ''' </summary>
    Private blnTaxFreeTF As Boolean = False
    ''' <summary>
    ''' Amount due after discount, unpaid part and used points. It is declared Long, may go negative
    ''' (fnFormValidCheck checks this), and is recomputed only in sbCalSumPrice.
    ''' </summary>
    Private intProductPayPrice As Long = 0
    ''' <summary>
    ''' 0 means no coupon is applied. btnCouponApply_Click uses this to choose between applying and
    ''' removing, and both coupon keys are saved with the payment.
    ''' </summary>
    Private intCouponKey As Integer = 0
    Private intCouponNumberKey As Integer = 0
    ''' <summary>
    ''' Terminal helper created at load with the form's handle. sbPaymentCheck fills its request
    ''' fields, and sbPayProcess reads its approval results when printing.
    ''' </summary>
    Private ksnet As KsNetPrint = Nothing
    ''' <summary>
    ''' Approval key from the terminal, reset to 0 at each payment attempt. sbPayProcess has a
    ''' parameter of the same name that shadows this field, so inside that method the passed value
    ''' is used.
    ''' </summary>
    Private intKsCatKey As Integer = 0

    ''' <summary>
    ''' Only stores the member key; all data loading waits for the Load event.
    ''' </summary>
    Sub New(MemberKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
    End Sub

    '폼 로드 완료 체크
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Load order matters. Combos must be filled before update_member, because clicking a
    ''' pay-method button reloads cboBank before the saved bank text is set. FORM_LOAD_COMPLETE_TF
    ''' is raised only after the product list and pay method are filled, so rsModal changes during
    ''' setup are ignored.
    ''' </summary>
    Private Sub frmMemberPaymentAddService_Load(sender As Object, e As EventArgs) Handles Me.Load
        '콤보 세팅
        sbInitCombo()

        '로그인 이름 디폴트
        cboPaymentUserName.Text = VARS_LOGIN_USER_NAME

        '영수증 출력 기본 설정
        chkPrintTF.Checked = My.Settings.CONFIG_PRINT_RECEIPT_TF

        ' The terminal object is built even when the terminal is disabled, because sbPaymentCheck
        ' always writes its fields.
        ksnet = New KsNetPrint(Me.Handle)

        ' The status icon appears only when the terminal is enabled; the on or off image shows
        ' whether its port opened.
        If VAR_KSNET_VALID_TF = True Then
            If ksnet.fnGetPortOpenTF = True Then
                lblPosModeStatus.Image = My.Resources.pos_on
            Else
                lblPosModeStatus.Image = My.Resources.pos_off
            End If
            lblPosModeStatus.Visible = True
        Else
            lblPosModeStatus.Visible = False
        End If

        '포인트 사용/적립
        If VARS_USE_POINT_TF = False Then
            ' With points turned off globally, the point inputs and boxes are disabled here.
            txtMemberUsePoint.Enabled = False
            chkPointUseTF.Enabled = False
            txtProductPoint.Enabled = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Enabled = False
        End If

        '회원 정보 가져오기
        update_member()
        '상품 리스트 가져오기
        update_product()

        '폼 로드 완료
        FORM_LOAD_COMPLETE_TF = True

        ' The side panel is filled after the product list. Later checks read the member's points,
        ' key and SMS choice from it.
        UcSideMemberInfo1.sbSetMemberInfo("A", intMemberKey)
        UcSideMemberInfo1.sbSetSmsSend("판매 등록 알림", True)
        ' Using points is offered only when the member has a nonzero balance.
        If UcSideMemberInfo1.fnGetMemberPoint = 0 Then
            chkPointUseTF.Enabled = False
        Else
            chkPointUseTF.Enabled = True
        End If

        '상품이 없으면 버튼 사용 못하게
        If lvProduct.Items.Count = 0 Then
            ' With no sellable service product OK stays disabled, but the form remains open.
            FUNC_MSGBOX.ShowMsg("판매할 상품이 없습니다. 설정에서 먼저 상품을 등록하여 주세요.", MsgBoxStyle.Exclamation)
            btnOk.Enabled = False
        End If

        'UPDATE-1-548
        If intMemberKey = -1 Then
            '비회원 전용 처리
            btnCouponApply.Enabled = False
            ' Non-member: no coupon and no point deposit. Both point boxes are forced unchecked,
            ' so sbCalSumPrice writes 0 deposit points.
            chkPointDepositTF.Checked = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Checked = False
            chkAutoPointTF.Enabled = False
        End If

        ' -2 from the panel closes the form at once with Cancel, before any sale can be entered.
        If UcSideMemberInfo1.fnGetMemberKey() = -2 Then
            '멤버키 -2 == 삭제된 회원
            FUNC_MSGBOX.ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", MsgBoxStyle.Exclamation)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If

        'focus
        btnOk.Focus()
    End Sub

    ''' <summary>
    ''' When shown modeless, the rsModal switch is hidden and a message label is shown instead.
    ''' </summary>
    Private Sub frmMemberPaymentAddService_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Me.Modal = False Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If
    End Sub

    Private Sub sbInitCombo()
        fnSetAutoComboShop(cboShopKey, "")
        ' The shop picker is shown only when the shop list holds more than one entry, and the
        ' logged-in shop is preselected when its key is positive.
        If cboShopKey.Items.Count > 1 Then
            If VARS_SHOP_KEY > 0 Then cboShopKey.fnSetKey("") = CStr(VARS_SHOP_KEY)
            cboShopKey.Visible = True
            lblFormTitle.Visible = False
        End If

        fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹")

        '할부개월
        fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        '수납자 콤보
        fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)

        '현금영수증용도
        cboCashReceiptConsumer.Items.Add(New RcCode("소비자소득공제", "0"))
        ' Keys "0" and "1" become ksnet.intConsumer, so their values must stay as they are; index
        ' 0 is the default.
        cboCashReceiptConsumer.Items.Add(New RcCode("사업자지출증빙", "1"))
        cboCashReceiptConsumer.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Restores this member's pay method and bank from CS_MEMBER_PAYMENT_SELECT_PAYINFO; with
    ''' several rows the last one wins. PerformClick runs the same handler as a user click, so
    ''' sbPayMethodChange reloads cboBank first and the PayBank text set next is not wiped.
    ''' </summary>
    Private Sub update_member()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_PAYINFO", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MemberKey", intMemberKey))

            If dt.Rows.Count > 0 Then
                For Each dtRow As DataRow In dt.Rows
                    Select Case dtRow("PayMethod").ToString
                        Case "현금"
                            btnPayMethod1.PerformClick()
                        Case "카드"
                            btnPayMethod2.PerformClick()
                        Case "무통장"
                            btnPayMethod3.PerformClick()
                        Case "기타"
                            btnPayMethod4.PerformClick()
                    End Select
                    cboBank.Text = dtRow("PayBank").ToString
                Next
            End If
        Catch ex As Exception
            ' On error the report is sent and the default cash method stays.
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_MEMBER_PAYMENT_SELECT_PAYINFO")
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the product list from scratch for the chosen group, keyword and group-view setting,
    ''' asking only for service products in use. It runs on load, on search, and whenever the group
    ''' combo or group-view box changes.
    ''' </summary>
    Private Sub update_product()
        Try
            Cursor = Cursors.WaitCursor

            Dim intGroupKey As Integer = -1
            Try
                ' An empty combo value and a value of 0 both become -1 before being sent as
                ' @GroupKey. A value CInt cannot parse is reported and leaves -1.
                Dim strGroupKey As String = RcCode.fnGetComboValue(cboProductGroup)
                If strGroupKey.Length = 0 Then
                    intGroupKey = -1
                Else
                    intGroupKey = CInt(strGroupKey)
                End If
                If intGroupKey = 0 Then intGroupKey = -1
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex, "intGroupKey: " & intGroupKey)
            End Try

            ' BeginUpdate pairs with EndUpdate in the Finally, so the list is redrawn once even
            ' when loading fails.
            lvProduct.BeginUpdate()
            lvProduct.Groups.Clear()
            lvProduct.Items.Clear()

            '그룹 보기 선택
            If chkGroupViewTF.Checked = True Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT",
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
                If dt.Rows.Count > 0 Then
                    For Each dtRow As DataRow In dt.Rows
                        lvProduct.Groups.Add(dtRow("GroupKey").ToString, dtRow("GroupName").ToString)
                    Next
                End If
                ' Group "0" is added last as the bucket for products whose GroupKey is 0.
                lvProduct.Groups.Add("0", "그룹 없음")
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@GroupKey", intGroupKey),
                                            New SqlParameter("@SearchKeyword", txtSearchKeyword.Text),
                                            New SqlParameter("@ServiceOnlyTF", True),
                                            New SqlParameter("@UseOnlyTF", True))
            If dt.Rows.Count > 0 Then
                For Each dtRow As DataRow In dt.Rows
                    ' Each row becomes one item whose Tag holds the whole data row. Later handlers
                    ' read ProductKey, price, limits and the tax flag from that Tag, not from the
                    ' shown text.
                    Dim lvwT As ListViewItem = lvProduct.Items.Add("", 0)
                    ' Turning off UseItemStyleForSubItems lets the "무기한" cell keep its own colour.
                    lvwT.UseItemStyleForSubItems = False
                    lvwT.Tag = New RcCode("", dtRow)

                    If chkGroupViewTF.Checked = True Then
                        lvwT.Group = lvProduct.Groups(dtRow("GroupKey").ToString)
                    End If

                    ' ProductType 0 to 4 picks the label and colour of the first column; any other
                    ' value leaves the text empty.
                    Select Case CInt(dtRow("ProductType"))
                        Case 0
                            lvwT.Text = "판매"
                            lvwT.ForeColor = Color.MediumSeaGreen
                        Case 1
                            lvwT.Text = "기간"
                            lvwT.ForeColor = Color.DodgerBlue
                        Case 2
                            lvwT.Text = "쿠폰"
                            lvwT.ForeColor = Color.OrangeRed
                        Case 3
                            lvwT.Text = "시간"
                            lvwT.ForeColor = Color.MediumOrchid
                        Case 4
                            lvwT.Text = "대여"
                            lvwT.ForeColor = Color.DarkOrange
                    End Select

                    lvwT.SubItems.Add(dtRow("ProductName").ToString)
                    lvwT.SubItems.Add(RcUserLib.fnFormatComma(dtRow("ProductPrice").ToString))

                    ' Columns are type, name, price, period and count/time. Type 0 gets two empty
                    ' cells so every row has the same column count.
                    If CInt(dtRow("ProductType")) = 0 Then      '판매
                        lvwT.SubItems.Add("")
                        lvwT.SubItems.Add("")
                    Else
                        '이용 기간
                        If CInt(dtRow("LimitMonth")) > 0 And CInt(dtRow("LimitDay")) > 0 Then
                            ' Period text: with both limits, LimitMonth 3 and LimitDay 10 give
                            ' "3개월 10일". With only one limit that part is shown alone, and with
                            ' neither the cell reads "무기한".
                            lvwT.SubItems.Add(dtRow("LimitMonth").ToString & "개월 " & dtRow("LimitDay").ToString & "일")
                        ElseIf CInt(dtRow("LimitMonth")) > 0 Then
                            lvwT.SubItems.Add(dtRow("LimitMonth").ToString & "개월")
                        ElseIf CInt(dtRow("LimitDay")) > 0 Then
                            lvwT.SubItems.Add(dtRow("LimitDay").ToString & "일")
                        Else
                            lvwT.SubItems.Add("무기한").ForeColor = Color.OrangeRed
                        End If

                        '이용 횟수/시간
                        If CInt(dtRow("ProductType")) = 2 Then    '쿠폰 - 횟수
                            ' Type 2 shows LimitCount with "회", type 3 shows LimitTime with "시간",
                            ' and other types get an empty cell.
                            lvwT.SubItems.Add(dtRow("LimitCount").ToString & "회")
                        ElseIf CInt(dtRow("ProductType")) = 3 Then   '시간
                            lvwT.SubItems.Add(dtRow("LimitTime").ToString & "시간")
                        Else
                            lvwT.SubItems.Add("")
                        End If
                    End If

                    lvwT = Nothing
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            lvProduct.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    '키워드 검색 관련////////////////////////////////////////////////////////////////////
    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        ' While the search box has focus, Enter triggers the search button instead of OK. Leaving
        ' the box hands Enter back to OK.
        Me.AcceptButton = btnKeywordSearch
    End Sub
    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        ' The Enter key in the search box and the search button both reload the list with the
        ' current keyword.
        update_product()
    End Sub
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_product()
    End Sub
    '////////////////////////////////////////////////////////////////////////////////////

    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled first so nothing changes while the message boxes are up. Every
        ' False return leaves them disabled; btnOk_Click re-enables them on False, and in its
        ' Finally on True.
        pnlMain.Enabled = False
        pnlPayment.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' A product must be selected, because sbPaymentCheck and sbPayProcess read
        ' SelectedItems(0).
        If lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("등록할 회원권을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' Points: zero is rejected, more than the member's balance is rejected, and a negative
        ' amount due is rejected. intProductPayPrice already has the points subtracted, so a
        ' 20,000 price with 25,000 points gives -5,000 and fails here.
        If chkPointUseTF.Checked = True Then
            If txtMemberUsePoint.GetMoneyValue = 0 Then
                FUNC_MSGBOX.ShowMsg("사용할 " + CUSTOM_NAME_MEMBERPOINT + "을(를) 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtMemberUsePoint.GetMoneyValue > UcSideMemberInfo1.fnGetMemberPoint Then
                FUNC_MSGBOX.ShowMsg("회원의 " + CUSTOM_NAME_MEMBERPOINT + " 보다 더 많은 " + CUSTOM_NAME_MEMBERPOINT + "(을)를 입력하였습니다.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtMemberUsePoint.GetMoneyValue > 0 And intProductPayPrice < 0 Then
                FUNC_MSGBOX.ShowMsg("전체 구매 비용보다 더 많은 " + CUSTOM_NAME_MEMBERPOINT + "(을)를 입력하였습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        ' A negative amount without used points is still allowed after a Yes answer.
        If intProductPayPrice < 0 Then
            If FUNC_MSGBOX.ShowMsg("결제 금액이 마이너스입니다. 그대로 판매 등록을 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If

        ' For a credit sale with SMS on, No only unticks the SMS box; validation continues.
        If chkCashCreditTF.Checked = True And UcSideMemberInfo1.fnGetSmsSendTF = True Then
            If FUNC_MSGBOX.ShowMsg("외상 거래를 선택하였습니다. 상품 판매 알림 메시지를 전송하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                UcSideMemberInfo1.sbSetSmsSendChecked(False)
            End If
        End If

        ' A card payment under 50,000 cannot take an instalment key above 1. For example, 30,000
        ' with key 3 is rejected, while key 0 or 1 passes. The receipt-and-invoice question in the
        ' Else runs only when this rule passes.
        If strPayMethod = "카드" And intProductPayPrice < 50000 And cboCreditInstall.fnGetSelectedKey() > 1 Then
            '할부 개월 Validation
            FUNC_MSGBOX.ShowMsg("5만원 미만 결제시 할부를 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            If chkCashReceiptTF.Checked = True And chkTaxReceiptTF.Checked = True Then
                If FUNC_MSGBOX.ShowMsg("현금영수증과 세금계산서를 동시에 선택하였습니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Validates, then books the amount as all card or all cash according to strPayMethod before
    ''' starting payment.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        '폼 밸리데이션 체크
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            pnlPayment.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            If strPayMethod = "카드" Then
                intPayCash = 0
                ' txtPayPrice holds the formatted intProductPayPrice; "85,000" on card gives cash
                ' 0 and credit 85000.
                intPayCredit = RcUserLib.fnFormatInteger(txtPayPrice.Text)
            Else
                intPayCash = RcUserLib.fnFormatInteger(txtPayPrice.Text)
                intPayCredit = 0
            End If

            ' sbPaymentCheck runs synchronously, so the Finally below re-enables the form only
            ' after the sale is saved or abandoned.
            sbPaymentCheck()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            pnlPayment.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Fills the terminal request from the form, then decides whether to ask the terminal for
    ''' approval. Every path that goes on ends in sbPayProcess, except when the user declines after
    ''' an empty terminal result.
    ''' </summary>
    Private Sub sbPaymentCheck()
        Try
            ' Cleared so an earlier attempt's key is not reused.
            intKsCatKey = 0
            ksnet.fnSetMemberKey = intMemberKey
            ksnet.strProductTitle = CStr(RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCode("ProductName"))
            ksnet.strPayUserName = RcCode.fnGetComboTextValue(cboPaymentUserName)
            ' Points sent to the terminal follow the same ticked boxes as the saved payment.
            ksnet.intPointDeposit = IIf(chkPointDepositTF.Checked = True, txtProductPoint.GetMoneyValue, 0)
            ksnet.intPointUse = IIf(chkPointUseTF.Checked = True, txtMemberUsePoint.GetMoneyValue, 0)
            ksnet.intInstallment = cboCreditInstall.fnGetSelectedKey()
            ksnet.intConsumer = cboCashReceiptConsumer.fnGetSelectedKey
            ' One of the two parts is 0, so this is the whole amount due.
            ksnet.intAmount = intPayCredit + intPayCash
            ksnet.intAmountTaxFree = intPriceTaxFree

            'KsNet 모드일 경우
            If VAR_KSNET_VALID_TF = True Then
                Dim strResult As String = ""

                ' Approval is requested for card amounts above 10, or for non-card payments that
                ' have a cash receipt ticked and an amount above 1. A terminal id of "0" cancels
                ' the request in every case.
                Dim blnReqFlag As Boolean = False
                If strPayMethod = "카드" Then
                    If intPayCredit > 10 Then
                        blnReqFlag = True
                    End If

                Else
                    If strPayMethod <> "카드" And chkCashReceiptTF.Checked = True Then
                        If intPayCash > 1 Then
                            blnReqFlag = True
                        End If
                    End If
                End If

                If My.Settings.CONFIG_KSCAT_ID = "0" Then blnReqFlag = False

                Dim strResultCreditCom As String = ""
                If blnReqFlag = True Then
                    pnlProcessing.Dock = DockStyle.Fill
                    pnlProcessing.Visible = True
                    pnlProcessing.BringToFront()

                    ' The first argument selects card mode. A non-empty result is read as two
                    ' colon-separated parts: the approval key as an integer and the card company
                    ' text, both handed to sbPayProcess.
                    strResult = ksnet.fnKsNetReq(strPayMethod = "카드", True)
                    If strResult.Length > 0 Then
                        intKsCatKey = CInt(strResult.Split(":"c)(0))
                        strResultCreditCom = strResult.Split(":"c)(1)

                        sbPayProcess(intKsCatKey, strResultCreditCom)
                    Else
                        ' An empty result means no approval. Yes saves the sale without a terminal
                        ' key; No hides the processing panel and saves nothing.
                        If FUNC_MSGBOX.ShowMsg("신용카드 결제를 진행할 수 없습니다." + vbNewLine + "판매 정보만 등록하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                            sbPayProcess()
                        Else
                            pnlProcessing.Visible = False
                        End If
                    End If
                Else
                    ' No request is needed, or the terminal is disabled, so the sale is saved
                    ' directly with key 0.
                    sbPayProcess()
                End If
            Else
                sbPayProcess()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the sale. The transaction row comes first because its key links the payment and point
    ''' rows; without a key nothing else is written. The payment row follows, then the automatic
    ''' deduction, point use and deposit, receipt, work log, push notices and the dialog result.
    ''' </summary>
    Private Sub sbPayProcess(Optional intKsCatKey As Integer = 0, Optional strResultCreditCom As String = "")
        Try
            Cursor = Cursors.WaitCursor

            '상품 정보 확인
            Dim intTransactionKey As Integer = 0
            Dim intProductKey As Integer = 0
            Dim strProductName As String = ""
            Dim intProductType As Integer = 0
            '카드 정보 확인
            Dim strCardInfo As String = ""
            '할부
            Dim intInstall As Integer = 1

            ' Random 8-character code, stored as @eReceiptCode.
            Dim strReceiptCode As String = RcUserLib.fnGetRandomString(8, False)

            Try
                ' Product values come from the selected item's Tag; if reading fails they stay 0
                ' and empty.
                Dim dcT As RcCode = RcCode.fnCtype(lvProduct.SelectedItems(0).Tag)
                intProductKey = CInt(dcT.fnCode("ProductKey"))
                strProductName = CStr(dcT.fnCode("ProductName"))
                intProductType = CInt(dcT.fnCode("ProductType"))
            Catch ex As Exception
            End Try

            ' @PayBank depends on the method. Bank transfer and "기타" take it from cboBank only
            ' when an entry with a positive value is picked. Card takes the terminal's company
            ' text or the card combo text, and cash leaves it empty. The instalment stays 1 except
            ' for card.
            If strPayMethod = "무통장" Then
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strCardInfo = RcCode.fnCtype(cboBank.SelectedItem).fnCode(2)
                End If
            ElseIf strPayMethod = "카드" Then   '카드
                If VAR_KSNET_VALID_TF = True Then
                    strCardInfo = strResultCreditCom
                    intInstall = cboCreditInstall.fnGetSelectedKey()
                Else
                    strCardInfo = RcCode.fnGetComboTextValue(cboBank)
                    intInstall = cboCreditInstall.fnGetSelectedKey()
                End If
            ElseIf strPayMethod = "기타" Then
                If RcCode.fnGetComboValue(cboBank) > 0 Then
                    strCardInfo = cboBank.fnGetSelectedText
                End If
            Else
                strCardInfo = ""
            End If

            ' The date comes from the date picker and the hour and minute from the separate time
            ' picker, with seconds fixed at 0.
            Dim dateSell As DateTime = New DateTime(dtpSellDate.Value.Year, dtpSellDate.Value.Month, dtpSellDate.Value.Day, dtpSellTime.Value.Hour, dtpSellTime.Value.Minute, 0)
            Dim datePay As DateTime = New DateTime(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day, dtpPayTime.Value.Hour, dtpPayTime.Value.Minute, 0)

            Try
                ' The scalar result is the new transaction key. If the call throws, the key stays
                ' 0 and the closing Else shows the DB error message.
                intTransactionKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSANCTION_INSERT",
                                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                           New SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey()),
                                                           New SqlParameter("@MemberKey", intMemberKey),
                                                           New SqlParameter("@PayPrice", intPayCash + intPayCredit),
                                                           New SqlParameter("@PayCash", intPayCash),
                                                           New SqlParameter("@PayCredit", intPayCredit),
                                                           New SqlParameter("@PayBank", strCardInfo),
                                                           New SqlParameter("@CreditInstall", intInstall))
            Catch ex As Exception
            End Try

            ' From here on the transaction exists. A payment insert failure is handled below. Any
            ' later exception, including one from the automatic deduction call, which uses the pay
            ' box amount, jumps to the outer Catch and leaves DialogResult unset.
            If intTransactionKey > 0 Then
                '판매 정보 INSERT
                Try
                    ' Payment row with @PaymentKey 0 and @PayCount 1. @PayPrice and @SmsPayPrice
                    ' carry the net amount, used points are sent only when ticked, and the
                    ' transaction and terminal keys tie it to the other records.
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT",
                                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                       New SqlParameter("@PaymentKey", 0),
                                                       New SqlParameter("@MemberKey", intMemberKey),
                                                       New SqlParameter("@ProductKey", intProductKey),
                                                       New SqlParameter("@OptionName", RcCode.fnGetComboTextValue(cboProductOption)),
                                                       New SqlParameter("@ProductType", intProductType),
                                                       New SqlParameter("@PayCount", 1),
                                                       New SqlParameter("@SalePrice", txtSalePrice.GetMoneyValue),
                                                       New SqlParameter("@PayPoint", IIf(chkPointUseTF.Checked = True, txtMemberUsePoint.GetMoneyValue, 0)),
                                                       New SqlParameter("@PayPrice", intProductPayPrice),
                                                       New SqlParameter("@UnPayPrice", txtUnPayPrice.GetMoneyValue),
                                                       New SqlParameter("@PayMethod", strPayMethod),
                                                       New SqlParameter("@PayBank", strCardInfo),
                                                       New SqlParameter("@CreditInstall", intInstall),
                                                       New SqlParameter("@EtcMemo", txtMemo.Text),
                                                       New SqlParameter("@SellDate", dateSell),
                                                       New SqlParameter("@PayDate", datePay),
                                                       New SqlParameter("@StartDate", dtpStartDate.Value),
                                                       New SqlParameter("@LimitDate", dtpLimitDate.Value),
                                                       New SqlParameter("@RemainCount", nudLimitCount.Value),
                                                       New SqlParameter("@RemainTime", nudLimitTime.Value),
                                                       New SqlParameter("@CashReceiptTF", chkCashReceiptTF.Checked),
                                                       New SqlParameter("@TaxReceiptTF", chkTaxReceiptTF.Checked),
                                                       New SqlParameter("@CashCreditTF", chkCashCreditTF.Checked),
                                                       New SqlParameter("@PaymentUserName", RcCode.fnGetComboTextValue(cboPaymentUserName)),
                                                       New SqlParameter("@SendSmsTF", UcSideMemberInfo1.fnGetSmsSendTF()),
                                                       New SqlParameter("@SmsProductName", strProductName),
                                                       New SqlParameter("@SmsPayPrice", intProductPayPrice),
                                                       New SqlParameter("@CouponKey", intCouponKey),
                                                       New SqlParameter("@CouponNumberKey", intCouponNumberKey),
                                                       New SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue),
                                                       New SqlParameter("@eReceiptCode", strReceiptCode),
                                                       New SqlParameter("@KsCatKey", intKsCatKey),
                                                       New SqlParameter("@TransactionKey", intTransactionKey))
                Catch ex As Exception
                    ' A failure here is reported, and the steps below (auto deduction, points,
                    ' receipt, push, DialogResult) are skipped.
                    FUNC_COMMON.fnErrorReport(MyBase.Text, ex)
                    Exit Sub
                End Try

                '정액권 자동 차감
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON",
                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@MemberKey", intMemberKey),
                                           New SqlParameter("@PayPrice", RcUserLib.fnFormatInteger(txtPayPrice.Text)))

                '포인트 사용 INSERT
                If chkPointUseTF.Checked = True Then
                    ' Used points are stored as a negative entry; 5,000 used becomes -5000.
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                               New SqlParameter("@PointKey", 0),
                                               New SqlParameter("@MemberKey", intMemberKey),
                                               New SqlParameter("@MemberPoint", txtMemberUsePoint.GetMoneyValue * -1),
                                               New SqlParameter("@PointDepositTitle", strProductName),
                                               New SqlParameter("@TransactionKey", intTransactionKey))
                End If

                '포인트 적립 INSERT
                '포인트 적립 리턴
                If chkPointDepositTF.Checked = True Then
                    If txtProductPoint.GetMoneyValue > 0 Then
                        ' The deposit call returns rows with Result and MemberPointSum. The last
                        ' row's values are kept, and only a Result above 0 triggers the app
                        ' notice.
                        dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                               New SqlParameter("@PointKey", 0),
                                                               New SqlParameter("@MemberKey", intMemberKey),
                                                               New SqlParameter("@MemberPoint", txtProductPoint.GetMoneyValue),
                                                               New SqlParameter("@PointDepositTitle", strProductName),
                                                               New SqlParameter("@TransactionKey", intTransactionKey),
                                                               New SqlParameter("@SendSmsTF", True))
                        Dim intResult As Integer = 0
                        Dim intMemberPointSum As Integer = 0
                        If dt.Rows.Count > 0 Then
                            For Each dtRow As DataRow In dt.Rows
                                intResult = dtRow("Result")
                                intMemberPointSum = dtRow("MemberPointSum")
                            Next
                        End If
                        If intResult > 0 Then
                            ' Point app notice: connection type 1 sends data through rcFcm to the
                            ' point device id, and type 2 asks the owning main form to broadcast.
                            ' Other types send nothing.
                            If VARS_APP_USE_TF = True Then
                                If VARS_APP_CONN_TYPE = 1 Then
                                    Dim cFcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                                    Dim strListRegIDs As New List(Of String)
                                    Dim strListRet As New Dictionary(Of String, String)

                                    strListRegIDs.Add(VARS_LOGIN_USER_REGID_POINT)
                                    strListRet.Add("MsgType", "PointRes")
                                    strListRet.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
                                    strListRet.Add("PointTitle", strProductName)
                                    strListRet.Add("MemberPoint", txtProductPoint.GetMoneyValue)
                                    strListRet.Add("MemberPointSum", intMemberPointSum)

                                    Dim strMsgTitle As String = "포인트적립완료"
                                    Dim strErr As String = cFcm.SendData(strListRegIDs, "비타민CRM포인트", strMsgTitle, strListRet)
                                    If strErr.Length <> 0 Then
                                        FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(" & strErr & ")", MsgBoxStyle.Exclamation)
                                    End If
                                ElseIf VARS_APP_CONN_TYPE = 2 Then
                                    ' Broadcast result: above 0 means sent, -1 means the point app
                                    ' is not running, and anything else is reported as another
                                    ' reason. Owner must be a frmMainMdi5 for this cast.
                                    Dim intResultPoint As Integer = CType(Owner, frmMainMdi5).sbBroadcastToPointRes(txtProductPoint.GetMoneyValue, intMemberPointSum)
                                    If intResultPoint > 0 Then
                                        FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과가 전송되었습니다.", MsgBoxStyle.Information)
                                    ElseIf intResultPoint = -1 Then
                                        FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." + vbNewLine + "(비타민CRM 포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                                    Else
                                        FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." + vbNewLine + "(기타 사유)", MsgBoxStyle.Exclamation)
                                    End If
                                End If
                            End If

                        End If
                    End If
                End If

                '영수증 출력
                If chkPrintTF.Checked = True Then
                    ' Receipt route: an approved transaction with terminal printing uses the
                    ' terminal's own receipt. An enabled terminal with printing but no approval
                    ' prints without a transaction, using datePay as yyMMddHHmmss with seconds
                    ' always 00. Otherwise PrintReceipt draws the receipt.
                    If intKsCatKey > 0 And My.Settings.CONFIG_KSCAT_PRINT_TF = True Then
                        ksnet.fnKsNetPrint()
                    ElseIf VAR_KSNET_VALID_TF = True And My.Settings.CONFIG_KSCAT_PRINT_TF = True Then
                        ksnet.fnKsNetPrintWithoutTran("X1", datePay.ToString("yyMMddHHmmss"))
                    Else
                        Dim frmPrint As New PrintReceipt(intMemberKey,
                                                         strProductName,
                                                         RcCode.fnGetComboTextValue(cboProductOption),
                                                         txtSalePrice.GetMoneyValue,
                                                         txtUnPayPrice.GetMoneyValue,
                                                         intProductPayPrice,
                                                         blnTaxFreeTF,
                                                         dtpPayDate.Value,
                                                         strPayMethod,
                                                         RcCode.fnGetComboTextValue(cboPaymentUserName),
                                                         IIf(chkPointDepositTF.Checked = True, txtProductPoint.GetMoneyValue, 0),
                                                         IIf(chkPointUseTF.Checked = True, txtMemberUsePoint.GetMoneyValue, 0),
                                                         False
                                                         )
                        ' Approval details are copied only when the terminal approved, so the
                        ' printed receipt can show them.
                        If intKsCatKey > 0 Then
                            '현금영수증시 추가 입력
                            frmPrint.strCode = ksnet.strCode
                            frmPrint.intInstallment = ksnet.intInstallment
                            frmPrint.intConsumer = ksnet.intConsumer
                            frmPrint.strResultAuthDateFull = ksnet.strResultAuthDateFull
                            frmPrint.strResultAuthDate = ksnet.strResultAuthDate
                            frmPrint.strResultAuthNum = ksnet.strResultAuthNum
                            frmPrint.strResultVanTR = ksnet.strResultVanTR
                            frmPrint.strResultCreditComFull = ksnet.strResultCreditComFull
                            frmPrint.strResultCreditCom = ksnet.strResultCreditCom
                            frmPrint.strResultCreditNum = ksnet.strResultCreditNum
                        End If
                        frmPrint.sbPrintDocument()
                    End If
                End If

                ' The work log entry and the message mark terminal-approved sales and ask for the
                ' card to be removed.
                If intKsCatKey > 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원권 등록(" + strProductName + "/KSNET" + ")", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("회원권 등록이 완료되었습니다. 결제한 카드를 제거하여 주세요.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원권 등록(" + strProductName + ")", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("회원권 등록이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                ' Push notices are skipped in test mode. The message uses the member name, or the
                ' mobile number when the name is empty.
                If VARS_LOGIN_TEST_MODE_TF = False Then
                    'GCM SEND
                    Dim strMsg As String = IIf(UcSideMemberInfo1.fnGetMemberName.Length > 0, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile) & "님께 " & strProductName & "의 판매 정보가 등록되었습니다."

                    ' The staff device id comes from the selected payment user's combo item, when
                    ' that item has a GcmRegId field.
                    Dim strGcmRegIDs As String = ""
                    If cboPaymentUserName.SelectedIndex > -1 Then
                        If RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCodeExists("GcmRegId") Then
                            strGcmRegIDs = RcCode.fnCtype(cboPaymentUserName.SelectedItem).fnCode("GcmRegId").ToString()
                        End If
                    End If

                    Try
                        Dim cFcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                        ' PUSH_NEWPAY_TF 1 notifies the admin, 2 the staff member and 3 both. The
                        ' staff member is skipped when their id equals the admin's, so one device
                        ' is not notified twice. Send errors are ignored.
                        If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (PUSH_NEWPAY_TF = 1 Or PUSH_NEWPAY_TF = 3) Then
                            cFcm.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, "판매 등록", strMsg, Nothing)
                        End If
                        If strGcmRegIDs.Length > 0 And VARS_LOGIN_USER_REGID_ADMIN <> strGcmRegIDs And (PUSH_NEWPAY_TF = 2 Or PUSH_NEWPAY_TF = 3) Then
                            cFcm.SendNotify(strGcmRegIDs, "판매 등록", strMsg, Nothing)
                        End If
                    Catch ex As Exception
                    End Try
                End If

                ' The print choice is saved as the new default only for real members with a key
                ' above 0.
                If intMemberKey > 0 Then
                    My.Settings.CONFIG_PRINT_RECEIPT_TF = chkPrintTF.Checked
                    My.Settings.Save()
                End If
                ' Setting DialogResult closes a modal dialog; a modeless form needs the explicit
                ' Close below.
                Me.DialogResult = Windows.Forms.DialogResult.OK

                If Me.Modal = False Then
                    Me.Close()
                End If
            Else
                FUNC_MSGBOX.ShowMsg("결제 DB 처리중 오류가 발생하였습니다.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Always hides the processing panel that sbPaymentCheck may have shown.
            pnlProcessing.Visible = False
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works as a toggle. With no coupon it opens the coupon picker for the current sum and stores
    ''' its keys and discount; with a coupon it clears them. Either way txtSalePrice changes, so the
    ''' amount due is recalculated.
    ''' </summary>
    Private Sub btnCouponApply_Click(sender As Object, e As EventArgs) Handles btnCouponApply.Click
        If intCouponKey = 0 Then
            If lvProduct.SelectedItems.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("할인을 적용할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The picker gets the undiscounted sum to work out its discount.
            Dim frmCouponApply As New frmMemberCouponApply(intMemberKey, txtSumPrice.GetMoneyValue)
            If frmCouponApply.ShowDialog() = Windows.Forms.DialogResult.OK Then
                intCouponKey = frmCouponApply.fnGetCouponKey
                intCouponNumberKey = frmCouponApply.fnGetCouponNumberKey
                txtSalePrice.SetMoneyValue = frmCouponApply.fnGetSalePrice()
                btnCouponApply.Text = "할인쿠폰 해제"
                sbCalSumPrice()
            End If
        Else
            intCouponKey = 0
            intCouponNumberKey = 0
            txtSalePrice.SetMoneyValue = 0
            btnCouponApply.Text = "할인쿠폰 사용"
            sbCalSumPrice()
        End If

    End Sub

    ''' <summary>
    ''' Any change to the group filter reloads the product list.
    ''' </summary>
    Private Sub chkGroupViewTF_CheckedChanged() Handles chkGroupViewTF.CheckedChanged
        update_product()
    End Sub

    Private Sub cboProductGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductGroup.SelectedIndexChanged
        update_product()
    End Sub

    ''' <summary>
    ''' Applies the picked product: sum price, option list, default end date, count and time limits,
    ''' and tax flag, then recalculates. It returns early when the selection becomes empty, which
    ''' also raises this event.
    ''' </summary>
    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        If lvProduct.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Try
            Dim dc As RcCode = RcCode.fnCtype(lvProduct.SelectedItems(0).Tag)

            '상품 선택하면 금액 반영
            txtSumPrice.SetMoneyValue = dc.fnCode("ProductPrice")

            cboProductOption.Items.Clear()
            ' Options are reloaded for this product; picking one with a positive value replaces
            ' the sum price.
            fnSetAutoComboProductOption(cboProductOption, "옵션 선택", dc.fnCode("ProductKey"))

            '이용기간 디폴트 세팅
            If dc.fnCode("LimitMonth") = 0 And dc.fnCode("LimitDay") = 0 Then
                ' With no month or day limit, the end date is five years after the start.
                ' Otherwise months are added before days, for example 2 months then 15 days.
                ' AddMonths clamps to the last day of a shorter month, so this order affects the
                ' result.
                dtpLimitDate.Value = dtpStartDate.Value.AddYears(5)
            Else
                dtpLimitDate.Value = dtpStartDate.Value.AddMonths(dc.fnCode("LimitMonth")).AddDays(dc.fnCode("LimitDay"))
            End If

            '이용횟수/시간 Limit Count 세팅
            nudLimitCount.Value = 0
            nudLimitTime.Value = 0
            ' Both counters were zeroed above. nudLimitCount accepts 0 to 2500 and nudLimitTime
            ' accepts 0 to 10000. A product value outside these ranges throws into the Catch,
            ' which also skips the tax flag and sbCalSumPrice.
            Select Case dc.fnCode("ProductType")
                ' Type 1 disables both counters, type 2 enables only the count and type 3 only the
                ' time. Types 0 and 4 keep the enabled state left by the previous selection.
                Case 1          '정액권 - 이용횟수 없이 기간만 있는 권종
                    nudLimitCount.Enabled = False
                    nudLimitTime.Enabled = False
                Case 2          '횟수권
                    nudLimitCount.Value = dc.fnCode("LimitCount")
                    nudLimitCount.Enabled = True
                    nudLimitTime.Enabled = False
                Case 3          '시간권
                    nudLimitTime.Value = dc.fnCode("LimitTime")
                    nudLimitCount.Enabled = False
                    nudLimitTime.Enabled = True
            End Select

            'taxfree
            blnTaxFreeTF = CBool(dc.fnCode("TaxFreeTF"))
            ' intPriceTaxFree gets the list price when TaxFreeTF is false and 0 otherwise; option
            ' prices and discounts do not change it.
            If blnTaxFreeTF = False Then
                intPriceTaxFree = CInt(dc.fnCode("ProductPrice"))
            Else
                intPriceTaxFree = 0
            End If

            dc = Nothing
            ' Recalculates last, after the sum and all inputs are set.
            sbCalSumPrice()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub cboProductOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductOption.SelectedIndexChanged
        Try
            ' Only an option with a positive value overrides the sum; choosing the placeholder
            ' leaves the sum as it is.
            If RcCode.fnGetComboValue(cboProductOption) > 0 Then
                txtSumPrice.SetMoneyValue = RcCode.fnCtype(cboProductOption.SelectedItem).fnCodeRow.Item("OptionPrice")
            End If
            sbCalSumPrice()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkAutoPointTF_CheckedChanged() Handles chkAutoPointTF.CheckedChanged
        ' With automatic points the box becomes read-only and sbCalSumPrice fills it.
        txtProductPoint.ReadOnly = chkAutoPointTF.Checked
        sbCalSumPrice()
    End Sub

    Private Sub chkPointDepositTF_CheckedChanged() Handles chkPointDepositTF.CheckedChanged
        sbCalSumPrice()
    End Sub

    Private Sub chkPointUseTF_CheckedChanged() Handles chkPointUseTF.CheckedChanged
        ' Ticking pre-fills the smaller of the balance and the amount due. The previous
        ' calculation ran with points off, so intProductPayPrice is still the full amount. A
        ' 30,000 balance against 20,000 due fills 20,000, and the new amount due becomes 0.
        txtMemberUsePoint.Enabled = chkPointUseTF.Checked
        If chkPointUseTF.Checked = True Then
            '포인트 사용하면 자동으로 보유 포인트 기입
            If UcSideMemberInfo1.fnGetMemberPoint > intProductPayPrice Then
                txtMemberUsePoint.SetMoneyValue = intProductPayPrice
            Else
                txtMemberUsePoint.SetMoneyValue = UcSideMemberInfo1.fnGetMemberPoint
            End If
        Else
            ' Unticking sets the used points back to zero.
            txtMemberUsePoint.SetMoneyValue = 0
        End If

        sbCalSumPrice()
    End Sub

    Private Sub txtSumPrice_TextChanged(sender As Object, e As EventArgs) Handles txtSumPrice.TextChanged
        ' Empty text is skipped so a cleared box does not trigger a recalculation while typing;
        ' sbCalSumPrice itself refills an empty point box with "0".
        If txtSumPrice.Text.Length = 0 Then Exit Sub

        sbCalSumPrice()
    End Sub

    Private Sub txtSalePrice_TextChanged(sender As Object, e As EventArgs) Handles txtSalePrice.TextChanged
        If txtSalePrice.Text.Length = 0 Then Exit Sub

        sbCalSumPrice()
    End Sub

    Private Sub txtUnPayPrice_TextChanged(sender As Object, e As EventArgs) Handles txtUnPayPrice.TextChanged
        If txtUnPayPrice.Text.Length = 0 Then Exit Sub

        sbCalSumPrice()
    End Sub

    Private Sub txtMemberUsePoint_TextChanged(sender As Object, e As EventArgs) Handles txtMemberUsePoint.TextChanged
        If txtMemberUsePoint.Text.Length = 0 Then Exit Sub

        sbCalSumPrice()
    End Sub

    '모달 체크
    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        ' Ignored during load. Unticking the switch sets DialogResult No, which closes a modal
        ' dialog.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        If rsModal.Checked = False Then
            Me.DialogResult = Windows.Forms.DialogResult.No
        End If
    End Sub

    ''' <summary>
    ''' Each pay-method button sets the method label, lights only itself and reapplies that method's
    ''' control state.
    ''' </summary>
    Private Sub btnPayMethod1_Click(sender As Object, e As EventArgs) Handles btnPayMethod1.Click
        strPayMethod = "현금"
        btnPayMethod1.SetOnOff = True
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod2_Click(sender As Object, e As EventArgs) Handles btnPayMethod2.Click
        strPayMethod = "카드"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = True
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod3_Click(sender As Object, e As EventArgs) Handles btnPayMethod3.Click
        strPayMethod = "무통장"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = True
        btnPayMethod4.SetOnOff = False
        sbPayMethodChange()
    End Sub

    Private Sub btnPayMethod4_Click(sender As Object, e As EventArgs) Handles btnPayMethod4.Click
        strPayMethod = "기타"
        btnPayMethod1.SetOnOff = False
        btnPayMethod2.SetOnOff = False
        btnPayMethod3.SetOnOff = False
        btnPayMethod4.SetOnOff = True
        sbPayMethodChange()
    End Sub

    ''' <summary>
    ''' Reloads cboBank with the list for the method and sets which inputs apply. It recalculates at
    ''' the end because the automatic point rate depends on the method.
    ''' </summary>
    Private Sub sbPayMethodChange()
        Try
            If strPayMethod = "무통장" Then
                cboBank.Items.Clear()
                fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            ElseIf strPayMethod = "카드" Then
                ' With the terminal, the card company comes from the approval, so the combo is off
                ' and printing is forced on.
                If VAR_KSNET_VALID_TF = True Then
                    cboBank.Enabled = False
                    cboCreditInstall.Enabled = True
                    chkPrintTF.Checked = True
                Else
                    cboBank.Items.Clear()
                    fnSetAutoComboCredit(cboBank, "카드 선택")
                    cboBank.Enabled = True
                    cboCreditInstall.Enabled = True
                End If
                ' Card payments take neither a cash receipt nor a tax invoice, so both boxes are
                ' cleared and locked.
                chkCashReceiptTF.Checked = False
                chkCashReceiptTF.Enabled = False
                chkTaxReceiptTF.Checked = False
                chkTaxReceiptTF.Enabled = False
            ElseIf strPayMethod = "기타" Then
                cboBank.Items.Clear()
                fnSetAutoComboPayEtc(cboBank, "기타 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            Else
                ' Cash offers no bank or instalment choice.
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
                chkCashReceiptTF.Enabled = True
                chkTaxReceiptTF.Enabled = True
            End If
            sbCalSumPrice()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The consumer type is shown only when the terminal is enabled and prints receipts; ticking
    ''' the box then also forces printing.
    ''' </summary>
    Private Sub chkCashReceiptTF_CheckedChanged() Handles chkCashReceiptTF.CheckedChanged
        If chkCashReceiptTF.Checked = True Then
            If VAR_KSNET_VALID_TF = True And My.Settings.CONFIG_KSCAT_PRINT_TF = True Then
                'ksnet 사용시에만 표출
                cboCashReceiptConsumer.Visible = True
                chkPrintTF.Checked = True
            Else
                cboCashReceiptConsumer.Visible = False
            End If
        Else
            cboCashReceiptConsumer.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Derives the amount due from the sum, minus the discount, the unpaid part and the used points
    ''' when ticked: 100,000 - 10,000 - 0 - 5,000 = 85,000, shown in txtPayPrice. Many handlers call
    ''' this method.
    ''' </summary>
    Private Sub sbCalSumPrice()
        'UPDATE-1-557 결제 금액 계산 로직 수정
        Try
            ' Writing "0" into an empty point box raises its TextChanged handler, which calls this
            ' method once more before the current call goes on.
            Dim intPointUse As Long = 0    '사용 포인트
            Dim intPointDeposit As Long = 0    '적립 포인트

            '결제 금액 계산
            If txtMemberUsePoint.Text.Length = 0 Then txtMemberUsePoint.Text = "0"
            If chkPointUseTF.Checked = True Then
                intPointUse = txtMemberUsePoint.GetMoneyValue
            Else
                intPointUse = 0
            End If

            intProductPayPrice = txtSumPrice.GetMoneyValue - txtSalePrice.GetMoneyValue - txtUnPayPrice.GetMoneyValue - intPointUse
            txtPayPrice.Text = RcUserLib.fnFormatComma(intProductPayPrice)


            '포인트 적립일 경우 적립률 확인
            If chkPointDepositTF.Checked = True Then
                '포인트 자동 계산
                If chkAutoPointTF.Checked = True Then
                    ' Automatic points: cash and bank transfer use VAR_POINT_CASH_PER, while card
                    ' and "기타" use VAR_POINT_CREDIT_PER, as a percent of the net amount. 85,000 at
                    ' a rate of 3 gives 2,550, and the division result is rounded to a whole
                    ' number when stored.
                    If strPayMethod = "현금" Or strPayMethod = "무통장" Then
                        intPointDeposit = intProductPayPrice * VAR_POINT_CASH_PER / 100
                    Else
                        intPointDeposit = intProductPayPrice * VAR_POINT_CREDIT_PER / 100
                    End If
                    txtProductPoint.SetMoneyValue = intPointDeposit
                End If
            Else
                ' An unticked deposit forces 0 points; ticked but not automatic leaves the typed
                ' value untouched.
                intPointDeposit = 0
                txtProductPoint.SetMoneyValue = intPointDeposit
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "")
        End Try
    End Sub

End Class
