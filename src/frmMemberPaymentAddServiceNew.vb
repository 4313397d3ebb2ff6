' Runs a sale form that registers a new membership product for one member. It lists products by
' type, group and keyword, keeps the chosen product lines in arrSelected, and recalculates totals
' and term, count and time limits whenever that list changes. Pressing OK opens
' frmMemberPaymentAddMethod, and sbPaymentCheck then sends the sale to an InnoPay SMS payment, an
' InnoPay cash receipt, the KsNetPrint terminal or a plain registration. Each route that finishes
' ends in sbPayProcess, which inserts the transaction first and writes coupons, points, payment
' rows, SMS, receipt, work log and push notices only when that key is positive. SMS payments are
' confirmed by TimerInnoPay, which polls until the payment row reaches status "25". Shared fields
' carry state from step to step, so the order of calls matters: totals, coupon keys, frmPayMethod,
' inno, innoRes and intKsCatKey.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frmMemberPaymentAddServiceNew

    ''' <summary>
    ''' Index constants for the selected-product columns. They follow the same order as the fnCode
    ''' slots this form reads: name 1, option 2, count 3, unit price 4, discount 5, unpaid 6, point
    ''' 7.
    ''' </summary>
    Private Const COLUMN_RCCODE As Integer = 0                  'View Column : AutoCode
    Private Const COLUMN_NAME As Integer = 1                    'View Column : 상품명
    Private Const COLUMN_OPTION As Integer = 2                  'View Column : 상품옵션
    Private Const COLUMN_COUNT As Integer = 3                   'View Column : 등록수량
    Private Const COLUMN_PRICE As Integer = 4                   'View Column : 단가
    Private Const COLUMN_SALE As Integer = 5                    'View Column : 할인
    Private Const COLUMN_UNCOLLECT As Integer = 6               'View Column : 미납
    Private Const COLUMN_POINT As Integer = 7                   'View Column : 사용/적립 포인트

    ''' <summary>
    ''' Result of the last product query; update_product_view builds buttons from at most its first
    ''' 100 rows.
    ''' </summary>
    Dim dtProduct As DataTable                                  '상품 데이터 테이블
    ''' <summary>
    ''' Member being sold to, set by the constructor before Load reads it; sbPointUse treats -1 as a
    ''' non-member sale.
    ''' </summary>
    Private intMemberKey As Integer = 0                         '회원 키값
    ''' <summary>
    ''' Holds the key returned for the last payment row inserted by sbPayment, which is then passed
    ''' on to sbSmsSend.
    ''' </summary>
    Private intMemberPaymentKey As Integer = 0                  '회원 결제 키값(결제 후 사용)
    Private intProductKey As Integer = 0                        '선택된 상품 키값

    Dim btnCategory(50) As RiverControl.RiverButton             '그룹버튼 배열

    Dim btnSelected(200) As ucProductItem                       'Selected 상품 버튼 배열
    ''' <summary>
    ''' Selected product lines as RcCode objects. MenuClick clears the list before adding a new
    ''' product, so after a product click it holds one line. A second click on the same product and
    ''' option only raises that line's count.
    ''' </summary>
    Dim arrSelected As New ArrayList                            'Selected 상품 배열
    Dim strProductTitle As String = ""                          '전체상품명(영수증 발행)
    ''' <summary>
    ''' Net amount (price × count − discount − unpaid), recomputed by update_menu_selected. This is
    ''' the amount billed before held points are taken off.
    ''' </summary>
    Dim intPriceSum As Integer = 0                              '상품금액
    Dim intPriceSale As Integer = 0                             '할인금액
    Dim intPriceUncollect As Integer = 0                        '미납금액
    ''' <summary>
    ''' Net amounts of lines whose point slot is -1, meaning lines paid with the member's held
    ''' points; passed to the payment method dialog.
    ''' </summary>
    Dim intPricePoint As Integer = 0                            '보유포인트사용
    ''' <summary>
    ''' Points to grant, summed from the point slot of every line whose value is not -1.
    ''' </summary>
    Dim intProductPoint As Integer = 0                          '지급포인트

    ''' <summary>
    ''' Set by btnCouponApply_Click and cleared by btnDiscountInit_Click. A positive value makes
    ''' sbPayProcess mark the coupon as used, and both keys are stored on every payment row.
    ''' </summary>
    Dim intCouponKey As Integer = 0                             '쿠폰키값
    Dim intCouponNumberKey As Integer = 0                       '쿠폰번호키값

    ''' <summary>
    ''' Type shown in the product list and sent to the product query and the SMS insert. It is saved
    ''' to settings after a successful sale, so the next form opens on the same type.
    ''' </summary>
    Dim intProductType As Integer = 1                           '기간형(1)/쿠폰형(2)/시간형(3)
    ''' <summary>
    ''' -99 means no group has been chosen yet. On its first run update_product_group replaces it
    ''' with -2 (favorites), the first group key or -1 (all groups); later runs keep the user's
    ''' choice.
    ''' </summary>
    Dim intGroupKey As Integer = -99                             '상품그룹키값

    ''' <summary>
    ''' Payment method dialog from the last OK press. sbPaymentCheck, sbPayProcess and the polling
    ''' timer read the method, points, dates and flags from it, so it must exist before any of them
    ''' run.
    ''' </summary>
    Dim frmPayMethod As frmMemberPaymentAddMethod               'form : frmMemberPaymentAddMethod

    ''' <summary>
    ''' Amount actually charged: intPriceSum minus the points used in the payment dialog.
    ''' </summary>
    Dim intPayPrice As Integer = 0                              '결제금액(실제)
    ''' <summary>
    ''' After btnOk_Click at most one of intPayCash and intPayCredit is non-zero; sbTransactionAdd
    ''' records their sum as the transaction price.
    ''' </summary>
    Dim intPayCash As Integer = 0                               '현금결제금액
    Dim intPayCredit As Integer = 0                             '신용카드결제금액
    ''' <summary>
    ''' Summed in btnOk_Click from lines whose TaxFreeTF column is False and capped at intPriceSum.
    ''' It is sent to InnoPay and to KsNetPrint as the duty-free amount.
    ''' </summary>
    Dim intPriceTaxFree As Integer = 0                          '비과세상품금액
    ''' <summary>
    ''' Memo returned by the payment dialog, kept so the next dialog opened from this form starts
    ''' with it.
    ''' </summary>
    Dim strEtcMemo As String = ""                               '기타메모

    Dim ksnet As KsNetPrint = Nothing                           'KSNET 객체
    ''' <summary>
    ''' Terminal transaction key parsed from the KsNetPrint reply. It is reset to 0 at the start of
    ''' each sbPaymentCheck and is above 0 only after a terminal payment. That case selects the
    ''' terminal receipt and the log text in sbPayProcess.
    ''' </summary>
    Dim intKsCatKey As Integer = 0                              'KSNET : CATKEY 값

    ''' <summary>
    ''' Created for each InnoPay request in sbPaymentCheck. Its result innoRes supplies tranKey for
    ''' polling and cancelling, and moid for the transaction insert.
    ''' </summary>
    Dim inno As RiverControl.InnoPay = Nothing                  'InnoPay 객체
    Dim innoRes As RiverControl.InnoResult = Nothing            'InnoPay Result

    Public Sub New(MemberKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey

    End Sub

    '신규회원권등록 : Form Load
    Private Sub frmMemberPaymentAddServiceNew_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Shop combo and product groups load first; sbInitCombo also clicks the saved type button,
        ' which fills the product list.
        sbInitCombo()                                       'Initial Combo Shop
        sbInitKsNet()                                       'Initial KsNet

        ' Loads the member side panel. Its member key comes back as -2 for a deleted member, and
        ' the check below then cancels the form.
        UcSideMemberInfo1.sbSetMemberInfo("A", intMemberKey)            'Show Member Info
        UcSideMemberInfo1.sbSetSmsSend("판매 등록 알림", True)          'Initial SMS : 문자안내 체크 설정 & Title Set

        If UcSideMemberInfo1.fnGetMemberKey() = -2 Then
            FUNC_MSGBOX.ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", MsgBoxStyle.Exclamation)
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
        End If

        ' When the kiosk screen is active, the member's name, mobile and points are mirrored to
        ' it. update_menu_selected and the payment steps keep it in step afterwards.
        If frmKioskPayment.fnValidKiosk Then
            frmKioskPayment.fnSetMemberKey(intMemberKey, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile, UcSideMemberInfo1.fnGetMemberPoint)
        End If

        ' With the selection still empty this shows the grey placeholder item and zero totals.
        update_menu_selected()                              'Show Selected Product Info

        ' The selected item uses the same width as the product buttons. Its Click removes one unit
        ' from the line, and PriceUpdate rewrites the line.
        piSelected.Size = New Size(VARS_PAY_ITEM_SIZE, piSelected.Height)
        AddHandler piSelected.Click, AddressOf SelectedClick
        AddHandler piSelected.PriceUpdate, AddressOf SelectedPriceUpdate

        btnOk.Focus()

    End Sub

    Private Sub frmMemberPaymentAddServiceNew_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Stops InnoPay polling so that no later tick queries the server or registers a sale after
        ' the form closes.
        TimerInnoPay.Stop()

        ' Clears the kiosk screen whatever the outcome of the sale.
        If frmKioskPayment.fnValidKiosk Then
            frmKioskPayment.fnSetClear()
        End If

    End Sub

    '지점 셋팅
    Private Sub sbInitCombo()

        ' The shop combo replaces the title label only when more than one shop is available, and
        ' VARS_SHOP_KEY preselects a shop only when it is positive.
        FUNC_COMBO.fnSetAutoComboShop(cboShopKey, "")

        If cboShopKey.Items.Count > 1 Then
            If VARS_SHOP_KEY > 0 Then
                cboShopKey.fnSetKey("") = VARS_SHOP_KEY
            End If
            cboShopKey.Visible = True
            lblFormTitle.Visible = False
        End If

        ' Groups must be loaded before a type button is clicked, because update_product sends
        ' intGroupKey to the query.
        update_product_group()

        ' Reopens on the type saved after the last successful sale. Any other saved value leaves
        ' the product list empty until a type button is pressed.
        Select Case My.Settings.PAYNEW_SERVICE_TYPE
            Case 1
                btnProductType1.PerformClick()
            Case 2
                btnProductType2.PerformClick()
            Case 3
                btnProductType3.PerformClick()
            Case Else
                Return
        End Select

    End Sub

    '키스넷 셋팅
    Private Sub sbInitKsNet()

        ' Created with the form handle. When terminal use is on, the status icon shows whether its
        ' port opened.
        ksnet = New KsNetPrint(Me.Handle)
        If VAR_KSNET_VALID_TF Then
            If ksnet.fnGetPortOpenTF Then
                lblPosModeStatus.Image = My.Resources.pos_on
            Else
                lblPosModeStatus.Image = My.Resources.pos_off
            End If
            lblPosModeStatus.Visible = True

        Else
            lblPosModeStatus.Visible = False

        End If

    End Sub

    '!!!!!! User Function
    Public Sub update_list()

    End Sub

    '!!!!!! User Function
    Private Sub update_product_group()
        '상품분류

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only FavorCnt matters for the buttons below; if several rows come back, the last
            ' row's values are kept.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_SELECT_COUNT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            Dim intProductCount As Integer = 0          '판매상품 개수
            Dim intNewProductCount As Integer = 0       '신규상품 개수
            Dim intFavorCount As Integer = 0            '인기상품 개수

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intProductCount = dr("ProductCnt")
                    intFavorCount = dr("FavorCnt")
                Next
            End If

            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            pnlCategory.Controls.Clear()            '그룹버튼 클리어

            ' Buttons are 56 high when fewer than 5 groups come back and 32 otherwise; the count
            ' excludes the two fixed buttons.
            Dim intButtonHeight As Integer = 32     'Button Height 32 Set

            If dt.Rows.Count < 5 Then               '5개 이내 Button Height 56 Set
                intButtonHeight = 56
            End If

            Dim btnGroup As RiverControl.RiverButton

            ' The favorites button (Tag -2) appears only when favorite products exist, and it
            ' becomes the default group on the first load.
            If intFavorCount > 0 Then
                '<인기 상품> 버튼
                btnGroup = New RiverControl.RiverButton
                btnGroup.Size = New Size(120, intButtonHeight)
                btnGroup.Margin = New Padding(0, 0, 8, 0)
                btnGroup.Padding = New Padding(0)
                btnGroup.SetButtonStyle = 6
                btnGroup.Font = New Font(Me.Font, FontStyle.Bold)
                btnGroup.ForeColor = Color.SteelBlue
                btnGroup.Text = "인기 상품"
                btnGroup.Tag = -2
                AddHandler btnGroup.Click, AddressOf MenuGroupClick
                pnlCategory.Controls.Add(btnGroup)

                If intGroupKey = -99 Then
                    intGroupKey = -2
                End If

            End If

            '<전체보기> 버튼
            btnGroup = New RiverControl.RiverButton
            btnGroup.Size = New Size(120, intButtonHeight)
            btnGroup.Margin = New Padding(0, 0, 8, 0)
            btnGroup.Padding = New Padding(0)
            btnGroup.SetButtonStyle = 6
            btnGroup.Font = New Font(Me.Font, FontStyle.Bold)
            btnGroup.ForeColor = Color.SteelBlue
            btnGroup.Text = "전체 그룹"
            btnGroup.Tag = -1
            AddHandler btnGroup.Click, AddressOf MenuGroupClick
            pnlCategory.Controls.Add(btnGroup)

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    btnGroup = New RiverControl.RiverButton
                    btnGroup.Size = New Size(120, intButtonHeight)
                    btnGroup.Margin = New Padding(0, 0, 8, 0)
                    btnGroup.Padding = New Padding(0)
                    btnGroup.SetButtonStyle = 6                     'New Menu Set 6, Existing Menu Set 4
                    btnGroup.Text = dr.Item("GroupName").ToString
                    ' Each group button's Tag is its GroupKey; the first group becomes the default
                    ' when there are no favorites.
                    btnGroup.Tag = CInt(dr.Item("GroupKey"))
                    AddHandler btnGroup.Click, AddressOf MenuGroupClick
                    pnlCategory.Controls.Add(btnGroup)

                    If intGroupKey = -99 Then
                        intGroupKey = dr.Item("GroupKey")
                    End If

                Next
            End If

            'Menu Category 없는 경우, intGroupKey = -1 전체보기 상태 Set
            If intGroupKey = -99 Then
                ' The key is still -99 only when there are neither favorites nor groups, so the
                ' list falls back to all groups.
                intGroupKey = -1
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '!!!!!! User Function
    Private Sub update_product()
        '상품 전체 목록

        '전체 상품
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The current type, group and keyword filter the products, with UseOnlyTF True. The
            ' keyword is read straight from the search box, so an empty box sends an empty
            ' keyword.
            dtProduct = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@ProductType", intProductType), New SqlParameter("@GroupKey", intGroupKey), New SqlParameter("@SearchKeyword", txtSearchKeyword.Text), New SqlParameter("@UseOnlyTF", True))

            ' The panel is hidden while it is rebuilt. Disposing a child control removes it from
            ' the panel, so the loop ends once the panel is empty and the old buttons are
            ' released.
            pnlMenu.Visible = False
            Do While pnlMenu.Controls.Count > 0
                pnlMenu.Controls(0).Dispose()
            Loop
            pnlMenu.Controls.Clear()

            update_product_view()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Shown again in Finally, so a failed query does not leave the panel hidden.
            pnlMenu.Visible = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '상품목록 View
    Private Sub update_product_view()

        Try
            Dim i As Integer = 0                        '상품목록 Index
            Dim dr As DataRow                           '상품목록 DataRow
            Dim btnProduct As ucProductItem             '상품목록 Button
            Dim strProductInfo As String = ""           '상품목록 상품명출력

            ' When no rows come back no buttons are built, and pnlTooManyProduct keeps its
            ' previous visibility.
            If dtProduct.Rows.Count > 0 Then
                '조회된 상품목록이 있는 경우

                For i = 0 To Math.Min(dtProduct.Rows.Count, 100) - 1        '최대 100건 출력

                    dr = dtProduct.Rows(i)

                    ' Builds the caption. Type 1 uses LimitMonth and LimitDay (3 and 10 give "3개월
                    ' 10일권"), type 2 uses LimitCount, and type 3 uses LimitTime.
                    Select Case dr.Item("ProductType")
                        Case 1
                            If dr.Item("LimitMonth") > 0 And dr.Item("LimitDay") > 0 Then
                                strProductInfo = dr.Item("LimitMonth") & "개월 " & dr.Item("LimitDay") & "일권"
                            ElseIf dr.Item("LimitMonth") > 0 Then
                                strProductInfo = dr.Item("LimitMonth") & "개월권"
                            ElseIf dr.Item("LimitDay") > 0 Then
                                strProductInfo = dr.Item("LimitDay") & "일권"
                            End If

                        Case 2
                            strProductInfo = dr.Item("LimitCount") & "회권"
                        Case 3
                            strProductInfo = dr.Item("LimitTime") & "시간권"
                        Case Else

                    End Select

                    ' OptionCount is carried on the button, and MenuClick later uses it to decide
                    ' whether an option picker opens.
                    btnProduct = New ucProductItem(CInt(dr.Item("ProductKey")), CStr(dr.Item("ProductName")), strProductInfo, CStr(dr.Item("ProductDescUrl")), CInt(dr.Item("ProductPrice")), CInt(dr.Item("MemberPoint")), CBool(dr.Item("StockTF")), CInt(dr.Item("StockCount")), CInt(dr.Item("OptionCount")))

                    With btnProduct
                        .Size = New Size(VARS_PAY_ITEM_SIZE, 72)
                        .Margin = New Padding(0, 0, 8, 8)
                        .fnSetDataRow(dr)
                        ' These colors match the ones update_menu_selected gives the selected
                        ' item: blue for type 1, orange-red for type 2, orchid for type 3.
                        Select Case dr.Item("ProductType")
                            Case 1
                                .fnSetBackColor(Color.DodgerBlue)
                            Case 2
                                .fnSetBackColor(Color.OrangeRed)
                            Case 3
                                .fnSetBackColor(Color.MediumOrchid)
                            Case Else

                        End Select

                        AddHandler .Click, AddressOf MenuClick
                        ' A change made from a product button reloads the whole list through
                        ' update_product.
                        AddHandler .ProductModified, AddressOf update_product
                    End With

                    pnlMenu.Controls.Add(btnProduct)
                Next

                ' After the For loop, i equals the number of buttons built. With 150 rows i is 100
                ' and the too-many panel shows; with 40 rows i is 40 and it hides.
                If i < dtProduct.Rows.Count Then
                    pnlTooManyProduct.Visible = True
                Else
                    pnlTooManyProduct.Visible = False
                End If

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    '!!!!! User Function
    Private Sub update_menu_selected()
        '대메뉴(Selected) 보여주기

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Totals are zeroed and rebuilt from arrSelected on every call; each change to the
            ' selection ends here.
            intPriceSum = 0
            intPriceSale = 0
            intPriceUncollect = 0
            intPricePoint = 0
            intProductPoint = 0

            ' Count and time inputs start disabled, and only a type 2 or type 3 line enables its
            ' matching input.
            nudLimitCount.Enabled = False       '회수 초기화
            nudLimitTime.Enabled = False        '시간 초기화

            ' The kiosk screen receives the current list before totals are calculated.
            If frmKioskPayment.fnValidKiosk Then frmKioskPayment.fnSetProduct(arrSelected)

            If arrSelected.Count > 0 Then

                For Each rcResult As RiverControl.RcCode In arrSelected

                    Dim dr As DataRow = rcResult.fnCode(0)

                    ' piSelected is a single control, so it shows the last line processed.
                    piSelected.fnSetProduct(dr.Item("ProductKey"), rcResult.fnCode(1), rcResult.fnCode(2), rcResult.fnCode(3), rcResult.fnCode(4), rcResult.fnCode(5), rcResult.fnCode(6), rcResult.fnCode(7))
                    piSelected.fnSetDataRow(dr)

                    ' With LimitMonth and LimitDay both 0, the end date is 5 years after the start
                    ' date. Otherwise both are multiplied by the count: a 1-month-15-day product
                    ' bought twice ends 2 months and 30 days after the start.
                    If dr.Item("LimitMonth") = 0 And dr.Item("LimitDay") = 0 Then
                        dtpLimitDate.Value = dtpStartDate.Value.AddYears(5)
                    Else
                        dtpLimitDate.Value = dtpStartDate.Value.AddMonths(dr.Item("LimitMonth") * rcResult.fnCode(3)).AddDays(dr.Item("LimitDay") * rcResult.fnCode(3))
                    End If

                    ' Type 2 stores a use count (LimitCount × count, so 10 uses × 3 = 30) and type
                    ' 3 a time amount (LimitTime × count). The other input is forced to 0, and
                    ' these values go straight into every payment row.
                    Select Case dr.Item("ProductType")
                        Case 1
                            piSelected.fnSetBackColor(Color.DodgerBlue)

                            nudLimitCount.Enabled = False
                            nudLimitTime.Enabled = False

                            nudLimitCount.Value = 0
                            nudLimitTime.Value = 0
                        Case 2
                            piSelected.fnSetBackColor(Color.OrangeRed)

                            nudLimitCount.Enabled = True
                            nudLimitTime.Enabled = False

                            nudLimitCount.Value = dr.Item("LimitCount") * rcResult.fnCode(3)
                            nudLimitTime.Value = 0
                        Case 3
                            piSelected.fnSetBackColor(Color.MediumOrchid)

                            nudLimitCount.Enabled = False
                            nudLimitTime.Enabled = True

                            nudLimitCount.Value = 0
                            nudLimitTime.Value = dr.Item("LimitTime") * rcResult.fnCode(3)
                        Case Else

                    End Select

                    ' Example: price 50,000, count 2, discount 10,000 and unpaid 5,000 give
                    ' 85,000. intPriceSum takes this line's value, while discount and unpaid are
                    ' added up across lines.
                    intPriceSum = rcResult.fnCode(4) * rcResult.fnCode(3) - rcResult.fnCode(5) - rcResult.fnCode(6)     '상품금액
                    intPriceSale += rcResult.fnCode(5)      '할인금액
                    intPriceUncollect += rcResult.fnCode(6) '미납금액

                    ' A point slot of -1 marks a line paid with held points, so its net amount
                    ' counts toward intPricePoint. Any other value is points to grant.
                    If rcResult.fnCode(7) = -1 Then
                        intPricePoint += intPriceSum    '보유포인트사용
                    Else
                        intProductPoint += rcResult.fnCode(7) '지급포인트
                    End If

                Next

            Else
                ' An empty selection shows a grey placeholder with key 0 and no DataRow.
                With piSelected
                    .fnSetProduct(0, "미선택", "상품을 선택하세요.", 0, 0, 0, 0, 0)
                    .fnSetDataRow(Nothing)
                    .fnSetBackColor(Color.LightGray)
                End With
            End If

            ' Amounts are shown with thousands separators.
            txtPayPrice.Text = RiverControl.RcUserLib.fnFormatComma(intPriceSum)
            txtSalePrice.Text = RiverControl.RcUserLib.fnFormatComma(intPriceSale)
            txtUnCollectPrice.Text = RiverControl.RcUserLib.fnFormatComma(intPriceUncollect)

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    'Form Valid Check
    Private Function fnFormValidCheck() As Boolean
        'Form Validation Check

        pnlMain.Enabled = False
        ' Inputs are disabled before validating and stay disabled on success. btnOk_Click
        ' re-enables them directly when validation fails, or in its Finally after the payment
        ' flow.
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' An empty selection is the only case rejected.
        If arrSelected.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("선택한 상품이 없습니다. 상품을 등록하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        '통과
        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If


        Try

            ' Title for receipts and messages: one line gives its product name, and three lines
            ' give "name 외 2건".
            If arrSelected.Count = 1 Then
                strProductTitle = RiverControl.RcCode.fnCtype(arrSelected(0)).fnCode(1)
            Else
                strProductTitle = RiverControl.RcCode.fnCtype(arrSelected(0)).fnCode(1) & " 외 " & (arrSelected.Count - 1) & "건"
            End If

            ' Sums the net amounts (price × count − discount − unpaid) of lines whose TaxFreeTF is
            ' False; lines without a DataRow are skipped. The result is then capped at
            ' intPriceSum.
            intPriceTaxFree = 0
            For Each rcResult As RiverControl.RcCode In arrSelected
                If rcResult.fnCode(0) IsNot Nothing Then
                    If Not CType(rcResult.fnCode(0), DataRow).Item("TaxFreeTF") Then
                        intPriceTaxFree += (rcResult.fnCode(4) * rcResult.fnCode(3)) - rcResult.fnCode(5) - rcResult.fnCode(6)
                    End If
                End If
            Next

            If intPriceTaxFree > intPriceSum Then intPriceTaxFree = intPriceSum

            ' The dialog receives the totals and the last memo. It returns the method, points used
            ' and granted, dates, flags and the staff member.
            frmPayMethod = New frmMemberPaymentAddMethod(intMemberKey, intPriceSum, intPriceSale, intPriceUncollect, intPricePoint, intProductPoint, strEtcMemo)

            If frmPayMethod.ShowDialog = Windows.Forms.DialogResult.OK Then '결제 팝업창 OK

                strEtcMemo = frmPayMethod.fnGetEtcMemo()                                'Set EtcMemo for Next Payment
                ' Example: a net of 85,000 with 5,000 points used gives 80,000 charged. It all
                ' goes to card when the method is "카드", and all to cash otherwise.
                intPayPrice = intPriceSum - frmPayMethod.fnGetPayPoint()                'payPrice = 실제 결제금액

                If frmPayMethod.fnGetPayMethod() = "카드" Then
                    intPayCredit = intPayPrice                          '결제금액 CreditCard
                    intPayCash = 0
                Else
                    intPayCash = intPayPrice                            '결제금액 Cash
                    intPayCredit = 0
                End If

                ' Inputs are re-enabled once this returns. For an SMS payment that happens when
                ' the waiting panel appears, not when the payment is confirmed.
                sbPaymentCheck()                                        '결제 정보 셋팅

            Else

                ' Cancelling the dialog clears the point figures on the kiosk screen.
                If frmKioskPayment.fnValidKiosk Then
                    frmKioskPayment.fnSetPointUse(0)
                    frmKioskPayment.fnSetPointDeposit(0)
                End If

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End Try

    End Sub

    '결제 정보 셋팅
    Private Sub sbPaymentCheck()

        Try

            Dim strResult As String = ""                        '처리 결과

            ' Cleared so a terminal key from an earlier sale cannot affect the receipt or log
            ' choice.
            intKsCatKey = 0

            ' The KsNetPrint object is filled with the sale on every route, not only the terminal
            ' one. Its amount is the charge after points.
            ksnet.fnSetMemberKey = intMemberKey
            ksnet.fnSetArrayList(arrSelected)

            ksnet.strPayUserName = frmPayMethod.fnGetPaymentUserName()
            ksnet.intPointDeposit = frmPayMethod.fnGetDepositPoint()
            ksnet.intPointUse = frmPayMethod.fnGetPayPoint()
            ksnet.intInstallment = frmPayMethod.fnGetCreditInstall()
            ksnet.intConsumer = frmPayMethod.fnGetCashReceiptConsumer()
            ksnet.intAmount = intPayPrice                           '실제금액 Set
            ksnet.intAmountTaxFree = intPriceTaxFree

            ' Routes are checked in this order: InnoPay SMS payment, InnoPay cash receipt, no
            ' terminal, terminal. Both InnoPay routes need VAR_INNOPAY_MID set; without it they
            ' fall through to the terminal checks.
            If frmPayMethod.fnGetPayMethod() = "이노페이" And VAR_INNOPAY_MID.Length > 0 Then
                '이노페이로 결제

                Dim strMemberName As String = UcSideMemberInfo1.fnGetMemberName
                Dim strMemberMobile As String = UcSideMemberInfo1.fnGetMemberMobile

                '회원님 정보가 등록되지 않은 경우 (비회원)
                If UcSideMemberInfo1.fnGetMemberMobile.Length = 0 Then
                    Dim frmNonMember As New frmNonMemberInnoPayInfo
                    frmNonMember.strMemberName = strMemberName
                    If frmNonMember.ShowDialog() = DialogResult.OK Then
                        strMemberName = frmNonMember.fnGetMemberName()
                        strMemberMobile = frmNonMember.fnGetMemberMobile()
                    End If
                End If

                If strMemberMobile.Length > 0 Then

                    ' 15 is passed as the first constructor argument, and the same value is sent
                    ' as @ProjectKey when polling and cancelling.
                    inno = New RiverControl.InnoPay(15, VARS_LOGIN_USER_KEY)
                    inno.intMemberKey = intMemberKey
                    inno.strMemberNo = UcSideMemberInfo1.fnGetMemberNo()
                    inno.strMemberName = strMemberName
                    inno.strNickName = UcSideMemberInfo1.fnGetNickName()
                    ' The payment expires after the dialog's minute count when CashCreditTF is
                    ' set, or 10 minutes from now otherwise.
                    If frmPayMethod.fnGetCashCreditTF() Then
                        inno.payExpDate = Now.AddMinutes(frmPayMethod.fnGetPayExpDate())
                    Else
                        inno.payExpDate = Now.AddMinutes(10)
                    End If

                    inno.goodsName = strProductTitle
                    inno.goodsAmt = intPayPrice
                    inno.dutyFreeAmt = intPriceTaxFree
                    inno.buyerName = strMemberName
                    inno.buyerPhoneNo = strMemberMobile
                    inno.buyerEmail = UcSideMemberInfo1.fnGetMemberEmail()

                    ' fnInnoPayReq either registers the sale at once or starts polling.
                    fnInnoPayReq()
                Else
                    FUNC_MSGBOX.ShowMsg("휴대폰 번호를 입력하여야 진행이 가능합니다.", MsgBoxStyle.Exclamation)
                End If

            ElseIf frmPayMethod.fnGetCashReceiptTF() And VAR_INNOPAY_MID.Length > 0 Then
                '현금영수증 발행요청

                Dim strMemberName As String = UcSideMemberInfo1.fnGetMemberName
                Dim strMemberMobile As String = UcSideMemberInfo1.fnGetMemberMobile

                '회원님 정보가 등록되지 않은 경우 (비회원)
                If UcSideMemberInfo1.fnGetMemberMobile.Length = 0 Then
                    Dim frmNonMember As New frmNonMemberInnoPayInfo
                    frmNonMember.strMemberName = strMemberName
                    If frmNonMember.ShowDialog() = DialogResult.OK Then
                        strMemberName = frmNonMember.fnGetMemberName()
                        strMemberMobile = frmNonMember.fnGetMemberMobile()
                    End If
                End If

                If strMemberMobile.Length > 0 Then

                    inno = New RiverControl.InnoPay(15, VARS_LOGIN_USER_KEY)
                    inno.intMemberKey = intMemberKey
                    inno.strMemberNo = UcSideMemberInfo1.fnGetMemberNo()
                    inno.strMemberName = strMemberName
                    inno.strNickName = UcSideMemberInfo1.fnGetNickName()
                    inno.goodsName = strProductTitle
                    inno.goodsAmt = intPayPrice
                    inno.dutyFreeAmt = intPriceTaxFree
                    inno.buyerName = strMemberName
                    inno.buyerPhoneNo = strMemberMobile

                    '추가
                    inno.receiptType = 1 + frmPayMethod.fnGetCashReceiptConsumer
                    inno.receiptIdentity = strMemberMobile

                    ' The receipt request is answered in the same call. Only result True with code
                    ' "0000" registers the sale, with installment 0.
                    innoRes = inno.fnCashReceiptReq

                    If innoRes.result Then
                        If innoRes.resultCode = "0000" Then
                            sbPayProcess("", 0)
                        Else
                            FUNC_MSGBOX.ShowMsg(innoRes.resultMsg, MsgBoxStyle.Exclamation)
                        End If
                    Else
                        FUNC_MSGBOX.ShowMsg("현금영수증을 처리할 수 없습니다.", MsgBoxStyle.Exclamation)
                    End If

                Else
                    FUNC_MSGBOX.ShowMsg("휴대폰 번호를 입력하여야 진행이 가능합니다.", MsgBoxStyle.Exclamation)
                End If


            ElseIf Not VAR_KSNET_VALID_TF Then
                'KSNET 미연동

                sbPayProcess("", -1)

            ElseIf VAR_KSNET_VALID_TF Then
                'KSNET 연동

                Dim strResultCreditCom As String = ""           '카드사
                ' The terminal is used only for card charges above 10, or cash-receipt charges
                ' above 1. A CONFIG_KSCAT_ID of "0" skips it, and the sale is then registered with
                ' installment -1, meaning the dialog's value.
                Dim isKsNetInProcess As Boolean = False         '벤 진행여부 체크

                If frmPayMethod.fnGetPayMethod = "카드" Then

                    If intPayCredit > 10 Then
                        isKsNetInProcess = True
                    End If

                Else
                    If frmPayMethod.fnGetPayMethod <> "카드" And frmPayMethod.fnGetCashReceiptTF Then

                        If intPayCash > 1 Then
                            isKsNetInProcess = True
                        End If

                    End If

                End If

                If My.Settings.CONFIG_KSCAT_ID = "0" Then
                    isKsNetInProcess = False                    '무결제
                End If

                If isKsNetInProcess Then

                    ' A full-form processing panel covers the form during the terminal call;
                    ' sbPayProcess hides it in its Finally.
                    pnlProcessing.Dock = DockStyle.Fill
                    pnlProcessing.Visible = True
                    pnlProcessing.BringToFront()

                    ' Returns "key:value" on success and an empty string otherwise. For "123:XYZ",
                    ' 123 goes to intKsCatKey and "XYZ" is passed as the card company name, with
                    ' the installment left at -1.
                    strResult = ksnet.fnKsNetReq(frmPayMethod.fnGetPayMethod = "카드", True)

                    If strResult.Length > 0 Then
                        '개인 결제 완료

                        intKsCatKey = strResult.Split(":")(0)
                        Dim strKsCatNum As String = strResult.Split(":")(1)

                        If strKsCatNum.Length > 0 Then
                            sbPayProcess(strKsCatNum)
                        End If

                    Else

                        ' When the terminal fails, the user can still register the sale without
                        ' it. Refusing hides the panel and registers nothing.
                        If FUNC_MSGBOX.ShowMsg("KSNET 결제 연동을 진행할 수 없습니다." & vbNewLine & "판매 정보만 등록하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = Windows.Forms.DialogResult.Yes Then
                            sbPayProcess("", -1)
                        Else
                            pnlProcessing.Visible = False
                        End If

                    End If

                Else
                    sbPayProcess("", -1)
                End If

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    '결제 등록 프로세스
    Private Sub sbPayProcess(Optional strResultCreditCom As String = "", Optional intResultCreditInstall As Integer = -1)

        Try
            Me.Cursor = Cursors.WaitCursor

            '거래내역
            Dim strPayBank As String = ""                                                           '카드사명
            Dim intPayCreditInstall As Integer = 0                  '할부개월수
            ' 8-character random code stored on the payment rows and sent with the SMS.
            Dim strEReceiptCode As String = RiverControl.RcUserLib.fnGetRandomString(8, False) '전자영수증 코드

            ' A name from the terminal or InnoPay reply overrides the dialog's bank. An
            ' installment of -1 means take the dialog's value; any other value, such as 0 from
            ' InnoPay, is used as given.
            If strResultCreditCom.Length > 0 Then
                strPayBank = strResultCreditCom
            Else
                strPayBank = frmPayMethod.fnGetBank
            End If

            If intResultCreditInstall = -1 Then
                intPayCreditInstall = frmPayMethod.fnGetCreditInstall()
            Else
                intPayCreditInstall = intResultCreditInstall
            End If

            ' The transaction row comes first, because its key links the point and payment rows. A
            ' key of 0, which is also what an error returns, stops everything below.
            Dim intTransactionKey As Integer = sbTransactionAdd(intPayCash, intPayCredit, strPayBank, intPayCreditInstall)

            If intTransactionKey > 0 Then 'Payment Table에 거래내용 Insert 성공(KSCAT 입력이 성공한 경우)

                If frmKioskPayment.fnValidKiosk Then frmKioskPayment.fnSetPay()

                ' Each step below catches its own errors, so a failing step is reported and the
                ' steps after it still run.
                If intCouponKey > 0 Then sbCouponUse()          '쿠폰사용 UPDATE
                ' The auto-coupon check uses the amount charged after points.
                sbCouponPublish(intPayPrice)                    '결제금액 자동 쿠폰 발급
                sbPointUse(intTransactionKey, strProductTitle, frmPayMethod.fnGetPayPoint, frmPayMethod.fnGetDepositPoint, frmPayMethod.fnGetSellDate, frmPayMethod.fnGetPointReqTF)         '등록된 포인트사용/적립
                ' Returns the key of the last payment row. sbSmsSend needs that key, so this must
                ' run before the SMS.
                intMemberPaymentKey = sbPayment(intTransactionKey, intKsCatKey, frmPayMethod.fnGetPayPoint, frmPayMethod.fnGetPayMethod, strPayBank, intPayCreditInstall, frmPayMethod.fnGetSellDate, frmPayMethod.fnGetPayDate, frmPayMethod.fnGetCashReceiptTF, frmPayMethod.fnGetTaxReceiptTF, frmPayMethod.fnGetCashCreditTF, frmPayMethod.fnGetPaymentUserName, strEReceiptCode, strEtcMemo) '결제이력 Insert(Selected DataGridView Row마다 1개씩 Payment DB Insert)
                sbSmsSend(strProductTitle, frmPayMethod.fnGetPayDate(), intPayPrice, frmPayMethod.fnGetDepositPoint, strEReceiptCode, intMemberPaymentKey)
                '솔루션에서 등록완료 문자 발송 

                '영수증 출력
                If frmPayMethod.fnGetPrintTF Then
                    '영수증 출력 체크한 경우

                    If intKsCatKey > 0 And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        '결제, 영수증 출력 체크

                        ksnet.fnKsNetPrint()

                    ElseIf VAR_KSNET_VALID_TF And My.Settings.CONFIG_KSCAT_PRINT_TF Then
                        '결제 없이 영수증 출력 체크 + KSNET 연동
                        ksnet.fnKsNetPrintWithoutTran("X1", frmPayMethod.fnGetPayDate().ToString("yyMMddHHmmss"))

                    Else
                        '영수증 출력
                        Dim frmPrint As New PrintReceipt(intMemberKey, arrSelected, frmPayMethod.fnGetPayDate(), frmPayMethod.fnGetPayMethod, frmPayMethod.fnGetPaymentUserName(), frmPayMethod.fnGetDepositPoint(), frmPayMethod.fnGetPayPoint(), False)

                        ' Reached when printing is requested but neither terminal print route
                        ' applies. Terminal approval details are copied only after a terminal
                        ' payment.
                        If intKsCatKey > 0 Then
                            'KSNET 결제 정보 셋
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

                ' The log text and the message follow the payment kind: terminal payment, bill
                ' (CashCreditTF), or ordinary registration.
                If intKsCatKey > 0 Then
                    fnAddWorking(WORK_INSERT, "회원권 등록(" & strProductTitle & "/KSNET)", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("회원권 등록이 완료되었습니다. 결제한 카드를 제거하여 주세요.", MsgBoxStyle.Information)
                ElseIf frmPayMethod.fnGetCashCreditTF() Then
                    fnAddWorking(WORK_INSERT, "상품 판매(" & strProductTitle & ")", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("청구서 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_INSERT, "회원권 등록(" & strProductTitle & ")", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("회원권 등록이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                'App FCM Push 전송
                If Not VARS_LOGIN_TEST_MODE_TF Then
                    ' Uses the member's mobile when the name is empty.
                    Dim strMessage As String = IIf(UcSideMemberInfo1.fnGetMemberName.Length > 0, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile) & "님께 " & strProductTitle & "(" & RiverControl.RcUserLib.fnFormatComma(intPayPrice) & ") 회원권 정보가 등록되었습니다."
                    Dim strPaymentUserRegId As String = frmPayMethod.fnGetPaymentUserRegId()
                    ' Push errors are swallowed, so a failed notice shows no error after the sale
                    ' has been written.
                    Try
                        Dim fcm As New RiverControl.rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)

                        '관리자 전체 발송
                        If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (PUSH_NEWPAY_TF = 1 Or PUSH_NEWPAY_TF = 3) Then
                            ' Admins get the push when PUSH_NEWPAY_TF is 1 or 3.
                            fcm.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, "회원권 등록", strMessage, Nothing)
                        End If

                        '수강 선생님 발송
                        If strPaymentUserRegId.Length > 0 And (VARS_LOGIN_USER_REGID_ADMIN <> strPaymentUserRegId) And (PUSH_NEWPAY_TF = 2 Or PUSH_NEWPAY_TF = 3) Then
                            ' The staff member chosen in the dialog gets the push when
                            ' PUSH_NEWPAY_TF is 2 or 3, unless their id equals the admin id, so no
                            ' one receives it twice.
                            fcm.SendNotify(strPaymentUserRegId, "회원권 등록", strMessage, Nothing)
                        End If
                    Catch ex As Exception

                    End Try
                End If

                ' Saved only after a successful sale; sbInitCombo reads it the next time the form
                ' opens.
                My.Settings.PAYNEW_SERVICE_TYPE = intProductType
                My.Settings.Save()

                ' Setting DialogResult closes a modal form, so only a modeless one is closed
                ' explicitly.
                Me.DialogResult = DialogResult.OK

                If Not Me.Modal Then
                    Me.Close()
                End If

            Else
                ' Nothing else is written when the transaction insert fails.
                FUNC_MSGBOX.ShowMsg("결제 DB 처리중 오류가 발생하였습니다.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Hides the terminal processing panel whatever the outcome.
            pnlProcessing.Visible = False
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    'Transaction DB Add
    Private Function sbTransactionAdd(PayCash As Integer, PayCredit As Integer, PayBank As String, CreditInstall As Integer) As Integer
        'Add Public Transaction Info
        '1. PayCash          : 현금결제금액
        '2. PayCredit        : 신용카드 결제금액
        '3. PayBank          : 은행명
        '4. CreditInstall    : 할부개월

        sbTransactionAdd = 0

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strInnoPayMoid As String = ""
            ' moid is sent only when an InnoPay request has been made in this form; otherwise an
            ' empty string goes.
            If (inno IsNot Nothing AndAlso innoRes IsNot Nothing) Then
                strInnoPayMoid = innoRes.moid
            End If

            ' @PayPrice is cash plus credit, and after btnOk_Click at least one of them is 0. The
            ' scalar is the new transaction key; an error leaves the return value at 0.
            sbTransactionAdd = fnGetExecProcScalar(SV_MAIN, "CS_TRANSANCTION_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@PayPrice", PayCash + PayCredit), New SqlParameter("@PayCash", PayCash), New SqlParameter("@PayCredit", PayCredit), New SqlParameter("@PayBank", PayBank), New SqlParameter("@CreditInstall", CreditInstall), New SqlParameter("@InnoPayMoid", strInnoPayMoid))

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Function

    '사용한 회원 쿠폰을 사용처리 UPDATE
    Private Sub sbCouponUse()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Marks the coupon chosen in btnCouponApply_Click as used; it is only called when
            ' intCouponKey is positive.
            fnGetExecProcScalar(SV_MAIN, "CS_COUPON_UPDATE_USE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@CouponKey", intCouponKey), New SqlParameter("@CouponNumberKey", intCouponNumberKey))

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '결제금액에 따라 자동발급 쿠폰
    Private Sub sbCouponPublish(intPricePay As Integer)
        '결제금액에 따라 자동발급 쿠폰

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The procedure receives the amount charged after points and decides from it whether a
            ' coupon is issued.
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_AUTOCOUPON", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@PayPrice", intPricePay))

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '포인트 사용/적립 이력 관리
    Private Sub sbPointUse(intTransactionKey As Integer, strProductTitle As String, intPayPoint As Integer, intDepositPoint As Integer, dtpRegDate As Date, blnPointReqTF As Boolean)
        '포인트 사용/적립 이력 관리

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Points used are recorded as a negative amount on the same transaction, so 5,000 used
            ' becomes -5,000.
            If intPayPoint <> 0 Then

                fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_POINT_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@PointKey", 0), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@MemberPoint", intPayPoint * -1), New SqlParameter("@PointDepositTitle", strProductTitle), New SqlParameter("@TransactionKey", intTransactionKey), New SqlParameter("@SendSmsTF", True))

            End If

            ' Points granted are recorded with the sell date. The procedure returns Result and
            ' MemberPointSum, and the last row's values are kept.
            If intDepositPoint <> 0 Then
                '적립 포인트가 있을 경우

                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_POINT_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@PointKey", 0), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@MemberPoint", intDepositPoint), New SqlParameter("@PointDepositTitle", strProductTitle), New SqlParameter("@TransactionKey", intTransactionKey), New SqlParameter("@RegDate", dtpRegDate), New SqlParameter("@SendSmsTF", True))

                Dim intResult As Integer = 0
                Dim intMemberPointSum As Integer = 0
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        intResult = dr.Item("Result")
                        intMemberPointSum = dr.Item("MemberPointSum")
                    Next
                End If

                If intResult > 0 Then
                    '포인트 적립 성공시 App Push 실행
                    If VARS_APP_POINT.VARS_APP_USE_TF Then
                        Select Case VARS_APP_POINT.VARS_APP_CONN_TYPE
                            Case 1
                                Dim fcm As RiverControl.rcFcm = New RiverControl.rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                                Dim uList As Generic.List(Of String) = New Generic.List(Of String)
                                Dim dicField As Generic.Dictionary(Of String, String) = New Generic.Dictionary(Of String, String)

                                uList.Add(VARS_LOGIN_USER_REGID_POINT)
                                dicField.Add("MsgType", "PointRes")
                                dicField.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
                                dicField.Add("PointTitle", strProductTitle)
                                dicField.Add("MemberPoint", intDepositPoint)
                                dicField.Add("MemberPointSum", intMemberPointSum)

                                Dim strTitle As String = "포인트적립완료"
                                ' An empty return string means the message went out; anything else
                                ' is shown as the error.
                                Dim strResult As String = fcm.SendData(uList, "비타민CRM포인트", strTitle, dicField)
                                If strResult.Length = 0 Then
                                Else
                                    FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(" & strResult & ")", MsgBoxStyle.Exclamation)
                                End If

                            Case 2 '비타민CRM포인트앱 Broadcast Receiver
                                Dim intResult2 As Integer

                                ' Owner must be a frmMainMdi5 for the broadcast. Its return value
                                ' is positive on success and -1 when the app is not running.
                                Dim frmMainMdi As frmMainMdi5 = Me.Owner
                                intResult2 = frmMainMdi.sbBroadcastToPointRes(intDepositPoint, intMemberPointSum)

                                If intResult2 > 0 Then
                                    FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과가 전송되었습니다.", MsgBoxStyle.Information)
                                ElseIf intResult2 = -1 Then
                                    FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbNewLine & "(비타민CRM 포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                                Else
                                    FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 결과를 전송할 수 없습니다." & vbNewLine & "(기타 사유)", MsgBoxStyle.Exclamation)
                                End If

                            Case Else


                        End Select
                    End If
                End If
            End If

            ' For a non-member (-1) with the dialog's point-request flag set, a point request goes
            ' to the app instead of a result, with cash and credit sent as 0.
            If intMemberKey = -1 Then
                'Non-Member Add Case

                If blnPointReqTF Then

                    If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                        '포인트 앱 ID가 DB 조회 되어있는 경우

                        Dim fcm As RiverControl.rcFcm = New RiverControl.rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                        Dim uList As Generic.List(Of String) = New Generic.List(Of String)
                        Dim dicField As Generic.Dictionary(Of String, String) = New Generic.Dictionary(Of String, String)

                        uList.Add(VARS_LOGIN_USER_REGID_POINT)
                        dicField.Add("MsgType", "PointReq")
                        dicField.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
                        dicField.Add("PointTitle", strProductTitle)
                        dicField.Add("PayCash", 0)
                        dicField.Add("PayCredit", 0)
                        dicField.Add("MemberPoint", intDepositPoint)
                        dicField.Add("EtcMemo", "")

                        ' The title shows the points with separators, e.g. 1,500.
                        Dim strTitle As String = RiverControl.RcUserLib.fnFormatComma(intDepositPoint) & "포인트를 적립합니다."
                        Dim strResult As String = fcm.SendData(uList, "비타민CRM포인트", strTitle, dicField)

                        If strResult.Length = 0 Then
                            FUNC_MSGBOX.ShowMsg("포인트적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(" & strResult & ")", MsgBoxStyle.Exclamation)
                        End If

                    ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                        '포인트 앱 Broadcast Receiver

                        Dim intResult As Integer
                        Dim frmMainMdi As frmMainMdi5 = Me.Owner
                        intResult = frmMainMdi.sbBroadcastToPointReq(strProductTitle, 0, 0, intDepositPoint, "")

                        If intResult > 0 Then
                            FUNC_MSGBOX.ShowMsg(CUSTOM_NAME_MEMBERPOINT & " 적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        ElseIf intResult = -1 Then
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(비타민CRM포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                        Else
                            FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbNewLine & "(기타 사유)", MsgBoxStyle.Exclamation)
                        End If

                    End If

                End If

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes one payment row per selected line and returns the last key inserted, or 0 when none
    ''' is inserted or on error. Points used are spread over the lines in order; each row stores its
    ''' share as PayPoint and the rest as PayPrice.
    ''' </summary>
    Private Function sbPayment(intTransactionKey As Integer, intKsCatKey As Integer, intPointPrice As Integer, strPayMethod As String, strBankName As String, intCreditInstall As Integer, dtpSellDate As Date, dtpPayDate As Date, chkCashReceiptTF As Boolean, chkTaxReceiptTF As Boolean, chkCashCreditTF As Boolean, strPaymentUserName As String, strEReceiptCode As String, strMemo As String) As Integer
        Dim intResult As Integer = 0

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dr As DataRow

            Dim intPointUseSum As Integer = 0 'intPointPrice사용 합계 : 거래내역 총액과 비교
            Dim intPointUseEach As Integer = 0 '상품별 포인트사용금액

            For Each rcResult As RiverControl.RcCode In arrSelected

                dr = rcResult.fnCode(0)

                ' Example: 30,000 points over nets of 20,000 and 50,000. The first row gets
                ' PayPoint 20,000 and PayPrice 0, leaving 10,000; the second gets PayPoint 10,000
                ' and PayPrice 40,000.
                intPointUseEach = (rcResult.fnCode(4) * rcResult.fnCode(3)) - rcResult.fnCode(5) - rcResult.fnCode(6)

                If intPointUseEach > 0 And intPointPrice > 0 Then

                    If intPointUseEach >= intPointPrice Then
                        intPointUseEach -= intPointPrice
                        intPointUseSum = intPointPrice
                        intPointPrice = 0
                    Else '순수결제금액 < intPointPrice
                        intPointUseSum = intPointUseEach
                        intPointPrice -= intPointUseEach
                        intPointUseEach = 0
                    End If

                End If

                ' Every row gets the same start date, end date, remaining count and remaining time
                ' from the form controls, along with the coupon keys, terminal key and transaction
                ' key.
                intResult = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PAYMENT_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@PaymentKey", 0), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductKey", dr("ProductKey")), New SqlParameter("@OptionName", rcResult.fnCode(2)), New SqlParameter("@ProductType", dr("ProductType")), New SqlParameter("@PayCount", rcResult.fnCode(3)), New SqlParameter("@SalePrice", rcResult.fnCode(5)), New SqlParameter("@PayPoint", intPointUseSum), New SqlParameter("@PayPrice", intPointUseEach), New SqlParameter("@UnPayPrice", rcResult.fnCode(6)), New SqlParameter("@PayMethod", strPayMethod), New SqlParameter("@PayBank", strBankName), New SqlParameter("@CreditInstall", intCreditInstall), New SqlParameter("@EtcMemo", strMemo), New SqlParameter("@SellDate", dtpSellDate), New SqlParameter("@PayDate", dtpPayDate), New SqlParameter("@StartDate", dtpStartDate.Value), New SqlParameter("@LimitDate", dtpLimitDate.Value), New SqlParameter("@RemainCount", nudLimitCount.Value), New SqlParameter("@RemainTime", nudLimitTime.Value), New SqlParameter("@CashReceiptTF", chkCashReceiptTF), New SqlParameter("@TaxReceiptTF", chkTaxReceiptTF), New SqlParameter("@CashCreditTF", chkCashCreditTF), New SqlParameter("@PaymentUserName", strPaymentUserName), New SqlParameter("@CouponKey", intCouponKey), New SqlParameter("@CouponNumberKey", intCouponNumberKey), New SqlParameter("@eReceiptCode", strEReceiptCode), New SqlParameter("@KsCatKey", intKsCatKey), New SqlParameter("@TransactionKey", intTransactionKey))

            Next

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        Return intResult

    End Function

    'SMS 발송 (자동)
    Private Sub sbSmsSend(strProductName As String, dtpPayDate As Date, intPayPrice As Integer, intDepositPoint As Integer, eReceiptCode As String, intPaymentKey As Integer)

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Runs only when the SMS box on the member panel is checked.
            If UcSideMemberInfo1.fnGetSmsSendTF() Then

                Dim strProductNameAll As String = ""
                For Each rcResult As RiverControl.RcCode In arrSelected
                    strProductNameAll &= rcResult.fnCode(1) & ", "
                Next

                ' Joins the names: "A, B, " trims to "A, B," and TrimEnd then removes the last
                ' comma, giving "A, B".
                strProductNameAll = strProductNameAll.Trim.TrimEnd(",")

                ' Sends both the short title and the full list, with the amount charged after
                ' points and the payment key from sbPayment.
                fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PAYMENT_INSERT_SMS", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey), New SqlParameter("@ProductName", strProductName), New SqlParameter("@ProductNameAll", strProductNameAll), New SqlParameter("@ProductType", intProductType), New SqlParameter("@PayDate", dtpPayDate), New SqlParameter("@PayPrice", intPayPrice), New SqlParameter("@DepositPoint", intDepositPoint), New SqlParameter("@eReceiptCode", eReceiptCode), New SqlParameter("@PaymentKey", intPaymentKey))

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub fnInnoPayReq()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Sends the SMS payment request. Result False means the request itself failed; a code
            ' other than "0000" is shown as the server's message.
            innoRes = inno.fnSmsPayReq()

            If innoRes.result Then
                If innoRes.resultCode = "0000" Then
                    ' With CashCreditTF the sale is registered now with installment 0. Otherwise
                    ' the buyer pays through the SMS link, and TimerInnoPay polls for the outcome.
                    If frmPayMethod.fnGetCashCreditTF() Then
                        sbPayProcess("", 0)
                    Else
                        '휴대폰결제
                        txtInnoPayProduct.Text = innoRes.goodsName & " " & RiverControl.RcUserLib.fnFormatComma(CInt(innoRes.amt) + CInt(innoRes.dutyFreeAmt)) & "원"
                        lblInnoPayMessage.Text = "[" & innoRes.buyerTel & "] 휴대폰으로 전송된 문자 메시지를 통하여 결제를 진행해 주세요."
                        lblPayExpDate.Text = innoRes.payExpDate & "까지 결제를 완료하여 주세요."
                        ' The order URL is kept in the button Tag for btnInnoPayUrl_Click.
                        btnInnoPayUrl.Tag = innoRes.orderUrl

                        pnlProcessingInnoPay.Dock = DockStyle.Fill
                        pnlProcessingInnoPay.Visible = True
                        pnlProcessingInnoPay.BringToFront()

                        TimerInnoPay.Start()
                    End If
                Else
                    FUNC_MSGBOX.ShowMsg(innoRes.resultMsg, MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("SMS 결제 요청을 할 수 없습니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        ' While the search box has focus, Enter runs the search; leaving the box restores OK as
        ' the default button.
        Me.AcceptButton = btnKeywordSearch
    End Sub

    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub

    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        update_product()    '상품목록 새로고침
    End Sub

    'Product Search Button Click Event
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_product()    '상품목록 새로고침
    End Sub

    'Product Add Button Click Event
    Private Sub btnConfigProductAdd_Click(sender As Object, e As EventArgs) Handles btnConfigProductAdd.Click

        Try

            ' Opens the product editor with 0; the list reloads only when the editor returns OK.
            Dim frmProduct As New frmProductAdd(0)

            If frmProduct.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_product()    '상품목록 새로고침
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnProductType1_Click(sender As Object, e As EventArgs) Handles btnProductType1.Click

        ' The type buttons act as a radio group: one is switched on, and the list reloads for that
        ' type, keeping the current group and keyword.
        intProductType = 1
        btnProductType1.SetOnOff = True
        btnProductType2.SetOnOff = False
        btnProductType3.SetOnOff = False
        update_product()

    End Sub

    Private Sub btnProductType2_Click(sender As Object, e As EventArgs) Handles btnProductType2.Click

        intProductType = 2
        btnProductType1.SetOnOff = False
        btnProductType2.SetOnOff = True
        btnProductType3.SetOnOff = False
        update_product()
    End Sub

    Private Sub btnProductType3_Click(sender As Object, e As EventArgs) Handles btnProductType3.Click

        intProductType = 3
        btnProductType1.SetOnOff = False
        btnProductType2.SetOnOff = False
        btnProductType3.SetOnOff = True
        update_product()
    End Sub

    'Group Button Click Event
    Private Sub MenuGroupClick(sender As Object, e As EventArgs)

        Try
            ' Tag is -2 for favorites, -1 for all groups, or a GroupKey.
            intGroupKey = sender.tag
            update_product()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    'Product List Click Events -> AddToSelected()
    Private Sub MenuClick(ProductKey As Integer, drItem As Data.DataRow, ProductName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer, ProductPoint As Integer, OptionCount As Integer)
        'Click Event : Add to Selected List

        Try
            ' Once this is set True, no new line is added: either the option picker was cancelled
            ' or an existing line was incremented.
            Dim blnClickOption As Boolean = False

            ' A product with options opens the picker, which may replace the option name and
            ' price.
            If OptionCount > 0 Then

                Dim frmOption As New frmMemberPaymentProductOptionSelector(ProductKey, ProductName, ProductPrice)

                If frmOption.ShowDialog() = DialogResult.OK Then
                    OptionName = frmOption.fnGetProductOption()
                    ProductPrice = frmOption.fnGetProductPrice()
                Else
                    blnClickOption = True
                End If

            End If

            If Not blnClickOption Then

                ' A line matches on key, name and option. Its count rises by 1 and is capped at
                ' 1000.
                For Each resultXX As RiverControl.RcCode In arrSelected
                    If resultXX.fnText = ProductKey And resultXX.fnCode(1) = ProductName And resultXX.fnCode(2) = OptionName Then
                        blnClickOption = True
                        resultXX.fnCode(3) += 1

                        If resultXX.fnCode(3) > 1000 Then resultXX.fnCode(3) = 1000
                    End If
                Next

            End If

            If Not blnClickOption Then

                Dim result As New RiverControl.RcCode(ProductKey, drItem, ProductName, OptionName, ProductCount, ProductPrice, ProductSale, ProductUnCollect, ProductPoint)
                ' A new product replaces the whole selection, so the list then holds exactly one
                ' line.
                arrSelected.Clear()
                arrSelected.Add(result)

            End If

            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    'Seleted Click Events -> Delete From Selected
    Private Sub SelectedClick(ProductKey As Integer, drItem As Data.DataRow, ProductName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer, ProductPoint As Integer, OptionCount As Integer)
        'Click Event : Delete From Selected List

        Try

            Dim i As Integer = 0
            For i = 0 To arrSelected.Count - 1

                Dim objResult As Object = arrSelected(i)

                ' Removes one unit from the matching line. At 0 the line is dropped and the loop
                ' exits, because the indexes after it have shifted.
                If objResult.fnText = ProductKey And objResult.fnCode(1) = ProductName And objResult.fnCode(2) = OptionName Then
                    objResult.fnCode(3) -= 1

                    If objResult.fnCode(3) = 0 Then
                        arrSelected.RemoveAt(i)
                        Exit For
                    End If
                End If
            Next

            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    'Seleted PriceUpdate Events
    Private Sub SelectedPriceUpdate(ProductKey As Integer, drItem As Data.DataRow, ProductName As String, OldOptionName As String, OptionName As String, ProductCount As Integer, ProductPrice As Integer, ProductSale As Integer, ProductUnCollect As Integer, ProductPoint As Integer, OptionCount As Integer)

        Try

            For Each objResult As RiverControl.RcCode In arrSelected
                ' Matches on the option name from before the edit, then overwrites option, count,
                ' price, discount, unpaid and point with the edited values.
                If objResult.fnText = ProductKey And objResult.fnCode(1) = ProductName And objResult.fnCode(2) = OldOptionName Then

                    objResult.fnCode(2) = OptionName
                    objResult.fnCode(3) = ProductCount
                    objResult.fnCode(4) = ProductPrice
                    objResult.fnCode(5) = ProductSale
                    objResult.fnCode(6) = ProductUnCollect
                    objResult.fnCode(7) = ProductPoint
                End If
            Next

            update_menu_selected()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnDiscountApply_Click(sender As Object, e As EventArgs) Handles btnDiscountApply.Click
        '할인율 적용

        Try

            Dim frmDiscount As New frmMemberDiscountApply

            If frmDiscount.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim intDiscountInit As Integer = frmDiscount.fnGetDiscountPrice
                Dim intDiscount As Integer = frmDiscount.fnGetDiscountPrice
                Dim intPriceEach As Long = 0
                Dim intDiscountEach As Integer = 0

                ' With neither option checked, the entered value is a percentage of the gross
                ' total (net + discount + unpaid). For example, 10 on 100,000 gives 10,000, which
                ' is then spread below.
                If frmDiscount.rsDiscountDiv1.Checked = False And frmDiscount.rsDiscountDiv2.Checked = False Then
                    intDiscountInit = (intPriceSum + intPriceSale + intPriceUncollect) * intDiscountInit / 100
                    intDiscount = intDiscountInit
                End If

                For Each rcResult As RiverControl.RcCode In arrSelected

                    intPriceEach = rcResult.fnCode(4) * rcResult.fnCode(3)    '상품판매금액 : ProductPrice * ProductCount

                    ' Option 1 alone gives each line the percentage of its own price × count,
                    ' rounded (10 on 60,000 gives 6,000). Options 1 and 2 together give every line
                    ' the entered value unchanged. Otherwise the amount is spread in order: 30,000
                    ' over lines of 20,000 and 50,000 gives 20,000, then 10,000.
                    If frmDiscount.rsDiscountDiv1.Checked Then
                        If Not frmDiscount.rsDiscountDiv2.Checked Then
                            intDiscount = (intPriceEach * intDiscountInit / 100)   '할인율이 반영된 할인금액 계산
                        End If
                    Else
                        If intPriceEach >= intDiscountInit Then
                            intDiscount = intDiscountInit   '할인율이 반영된 할인금액 계산
                            intDiscountInit = 0
                        Else
                            intDiscountInit -= intPriceEach
                            intDiscount = intPriceEach
                        End If
                    End If

                    ' The new discount replaces any earlier discount on the line, including a
                    ' coupon discount.
                    rcResult.fnCode(5) = intDiscount

                Next

                update_menu_selected()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnCouponApply_Click(sender As Object, e As EventArgs) Handles btnCouponApply.Click
        ' The coupon dialog receives the gross total (net + discount + unpaid).
        Dim frmCouponApply As New frmMemberCouponApply(intMemberKey, intPriceSum + intPriceSale + intPriceUncollect)

        If frmCouponApply.ShowDialog() = Windows.Forms.DialogResult.OK Then

            intCouponKey = frmCouponApply.fnGetCouponKey()
            intCouponNumberKey = frmCouponApply.fnGetCouponNumberKey()

            Dim intDiscountInit As Long = frmCouponApply.fnGetSalePrice()
            For Each rcResult As RiverControl.RcCode In arrSelected
                If rcResult.fnCode(4) < intDiscountInit Then
                    rcResult.fnCode(5) = rcResult.fnCode(4)
                    intDiscountInit -= rcResult.fnCode(4)
                Else
                    rcResult.fnCode(5) = intDiscountInit
                    intDiscountInit = 0
                End If

                If intDiscountInit = 0 Then Exit For
            Next

            update_menu_selected()
        End If

    End Sub

    Private Sub btnDiscountInit_Click(sender As Object, e As EventArgs) Handles btnDiscountInit.Click

        Try
            ' Clears the coupon keys as well, so a removed coupon is neither marked as used nor
            ' stored on payment rows.
            intCouponKey = 0
            intCouponNumberKey = 0

            For Each rcResult As RiverControl.RcCode In arrSelected
                rcResult.fnCode(5) = 0
            Next

            update_menu_selected()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnInnoPayUrl_Click(sender As Object, e As EventArgs) Handles btnInnoPayUrl.Click
        ' Opens the order URL stored by fnInnoPayReq.
        RiverControl.RcUserLib.fnShowWebPage(btnInnoPayUrl.Tag.ToString)
    End Sub

    Private Sub TimerInnoPay_Tick(sender As Object, e As EventArgs) Handles TimerInnoPay.Tick

        Try
            ' Polls the payment server (connection 2) with the transaction key from the SMS
            ' request. Only a row with a transSeq and status "25" is acted on; anything else
            ' leaves the timer running.
            dt = fnGetExecProcSelect(2, "CO_PG..CS_TRAN_SELECT_PAY", New SqlParameter("@ProjectKey", 15), New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@TranKey", innoRes.tranKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    If dr.Item("transSeq").ToString.Length > 0 Then
                        If dr.Item("status").ToString = "25" Then
                            ' The timer stops before registration, because message boxes in
                            ' sbPayProcess let further ticks run and could register the sale
                            ' twice.
                            TimerInnoPay.Stop()
                            If dr.Item("pgResultCode").ToString = "0000" Then
                                Dim strCardName As String = ""
                                ' payMethod decides the method written back to the dialog. 01, 07
                                ' and 08 become "현금"; 06 and 10 to 14 become "기타" with
                                ' PayMethodName; any other code becomes "카드" with cardName. The
                                ' name and cardInstall go to sbPayProcess.
                                If dr.Item("payMethod").ToString = "01" Or dr.Item("payMethod").ToString = "07" Or dr.Item("payMethod").ToString = "08" Then
                                    frmPayMethod.fnSetPayMethod("현금")
                                ElseIf dr.Item("payMethod").ToString = "06" Or dr.Item("payMethod").ToString = "10" Or dr.Item("payMethod").ToString = "11" Or dr.Item("payMethod").ToString = "12" Or dr.Item("payMethod").ToString = "13" Or dr.Item("payMethod").ToString = "14" Then
                                    frmPayMethod.fnSetPayMethod("기타")
                                    strCardName = dr.Item("PayMethodName").ToString()
                                Else
                                    frmPayMethod.fnSetPayMethod("카드")
                                    strCardName = dr.Item("cardName").ToString()
                                End If

                                sbPayProcess(strCardName, dr.Item("cardInstall"))
                            Else
                                ' A failed payment shows the server's message and closes the
                                ' waiting panel without registering anything.
                                FUNC_MSGBOX.ShowMsg(dr.Item("pgResultMsg").ToString, MsgBoxStyle.Exclamation)
                                pnlProcessingInnoPay.Visible = False
                            End If
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnTranProcess_Click(sender As Object, e As EventArgs) Handles btnTranProcess.Click
        ' Polling pauses while the question is open. Yes registers the sale without confirmation
        ' (installment 0), and No resumes polling.
        TimerInnoPay.Stop()
        If FUNC_MSGBOX.ShowMsg("아직 결제 확인이 되지 않았습니다. 우선 판매 등록을 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.Yes Then
            sbPayProcess("", 0)
            pnlProcessingInnoPay.Visible = False
        Else
            TimerInnoPay.Start()
        End If
    End Sub

    Private Sub btnTranCancelReq_Click(sender As Object, e As EventArgs) Handles btnTranCancelReq.Click
        If FUNC_MSGBOX.ShowMsg("결제 진행을 취소하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then Return

        Try
            ' Asks the payment server to cancel the request; the waiting panel closes only when
            ' the returned scalar is positive.
            If fnGetExecProcScalar(2, "CO_PG..CS_TRAN_UPDATE_CANCEL", New SqlParameter("@ProjectKey", 15), New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@TranKey", innoRes.tranKey)) > 0 Then
                FUNC_MSGBOX.ShowMsg("결제 요청이 취소되었습니다. 구매자에게 거래를 더이상 진행하지 않도록 알려주세요.", MsgBoxStyle.Information)
                pnlProcessingInnoPay.Visible = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
