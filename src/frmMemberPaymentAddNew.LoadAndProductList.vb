' Builds the product-picking side of the member sale dialog. At load it fills the shop combo,
' settles a starting product group, clicks a product-type button and sets the card terminal status
' icon. When a member is given, it also loads the member panel and any reservation, prepaid or
' preselected items. update_product_group builds the group buttons and settles intGroupKey.
' update_product queries products with the current type, group, keyword and check-box filters,
' then rebuilds pnlMenu through update_product_view. The constructors seed the shared state,
' chiefly intMemberKey, intProductType, intGroupKey and arrSelected.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Threading
Imports Newtonsoft.Json
Imports System.Net.Http

Partial Public Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog

    Private intMemberKey As Integer = 0					'회원선택
    Private intMemberPaymentKey As Integer = 0			'매출 key
    Private intProductKey As Integer = 0				'상품선택
    Private intReserveKey As Integer = 0				'예약 key
    Private intPaymentKey As Integer = 0				'선불 key
    ''' <summary>
    ''' Starts empty; the second constructor replaces it with the caller's list, and Load calls
    ''' update_menu_selected only when it holds items.
    ''' </summary>
    Private arrSelected As New ArrayList				'선택아이템 정보 배열
    Private strProductTitle As String = ""				'대표상품명
    Private intProductCount As Integer = 0				'대표상품명 이외 상품들 수
    Private intPriceSum As Integer = 0			'최초 상품금액 (할인기능 있어서 변수처리)
    Private intPriceSale As Integer = 0			'할인금액
    Private intPriceUncollect As Integer = 0			'선불금액
    Private intPricePoint As Integer = 0			'포인트 결제
    Private intProductPoint As Integer = 0
    Private intCouponKey As Integer = 0					'스마트상품권
    Private intCouponNumberKey As Integer = 0			'스마트상품권 번호
    Private intProductType As Integer = 0				'상품타입 (0:시술, 4:패키지, 5:상품, 99:쿠폰)
    ''' <summary>
    ''' -99 is a sentinel meaning not yet chosen; update_product_group replaces it with -2 (popular
    ''' items), else the first group's key, else -1 (all groups).
    ''' </summary>
    Private intGroupKey As Integer = -99					'그룹키 -1=전체, 기본은 상단에서 조회한다. 현재 버전에서는 1번째 있는걸로... ㅎㅎ

    Private intPayPrice As Integer = 0
    Private intPayCash As Integer = 0
    Private intPayCredit As Integer = 0
    Private intPriceTaxFree As Integer = 0

    Private strEtcMemo As String = ""

    Private intKsCatKey As Integer = 0
    ''' <summary>
    ''' Stays 0 until a transaction result is stored here; fnGetTransactionKey hands it back to the
    ''' caller.
    ''' </summary>
    Private intResultTranKey As Integer = 0

    ' 이노페이 주문정보

    ' 인노페이 결과정보

    Sub New(ByVal MemberKey As Integer)
        ' Passing -99 as MemberKey opens the form without a member, which Load checks for.
        MyBase.New()
        InitializeComponent()
        intMemberKey = MemberKey
    End Sub
    '20.05.08 추가.  기존의 개별 프로그램은 복합F.T 로직유무에 따라 해당함수 선택호출
    Sub New(ByVal MemberKey As Integer, ByVal Selected As ArrayList, ByVal EtcMemo As String)
        MyBase.New()
        InitializeComponent()
        intMemberKey = MemberKey
        ' The caller's ArrayList reference is kept, not a copy, so the caller and
        ' fnGetSelectProduct see the same list object.
        arrSelected = Selected
        strEtcMemo = EtcMemo
    End Sub
    Sub New(ByVal MemberKey As Integer, ByVal MemberPaymentKey As Integer, Optional ByVal ReserveKey As Integer = 0, Optional ByVal PaymentKey As Integer = 0, Optional ByVal ProductType As Integer = -1)
        MyBase.New()
        InitializeComponent()
        intMemberKey = MemberKey
        intMemberPaymentKey = MemberPaymentKey
        intReserveKey = ReserveKey
        intPaymentKey = PaymentKey
        ' ProductType defaults to -1, which makes sbInitCombo take the starting type from the
        ' saved PAYNEW_TYPE setting instead.
        intProductType = ProductType
    End Sub

    Private Sub frmMemberPaymentAddNew_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Runs first so the group buttons and the starting product type are set up before member
        ' data and selected items are loaded.
        sbInitCombo()

        sbInitKsNet()

        ' The sold-out check box is offered only when stock tracking is on; update_product sends
        ' its state as @SoldOutTF.
        If VARS_MENUUSE.VARS_USE_STOCK_TF = True Then
            chkSoldOutTF.Visible = True
        Else
            chkSoldOutTF.Visible = False
        End If

        ' -99 marks a sale without a member: the member side panel is hidden, the product panel
        ' fills the form and the OK button is relabelled.
        If intMemberKey = -99 Then
            UcSideMemberInfo1.Visible = False

            pnlProduct.Dock = DockStyle.Fill

            btnOk.Text = "등록"
        Else
            UcSideMemberInfo1.sbSetMemberInfo("A", intMemberKey)
            UcSideMemberInfo1.sbSetSmsSend("판매 등록 알림", True)

            If intReserveKey > 0 Then
                update_reserve_product()
            End If
            If intPaymentKey > 0 Then
                update_payment_product()
            End If

            ' A member key of -2 from the side panel means the member was deleted, so the dialog
            ' is cancelled.
            If UcSideMemberInfo1.fnGetMemberKey = -2 Then
                FUNC_MSGBOX.ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", MsgBoxStyle.Exclamation)
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            End If

            ' When a kiosk is active it is given the member's name, mobile and points; Closing
            ' clears it again.
            If frmKioskPayment.fnValidKiosk Then
                frmKioskPayment.fnSetMemberKey(intMemberKey, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile, UcSideMemberInfo1.fnGetMemberPoint)
            End If
        End If

        If arrSelected.Count > 0 Then
            update_menu_selected()
        End If

        btnOk.Focus()
    End Sub

    ''' <summary>
    ''' Stops the InnoPay timer and clears the kiosk data pushed by Load, whichever way the dialog
    ''' closes.
    ''' </summary>
    Private Sub frmMemberPaymentAddNew_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        '타이머 정지
        TimerInnoPay.Stop()

        If frmKioskPayment.fnValidKiosk Then
            frmKioskPayment.fnSetClear()
        End If
    End Sub

    Private Sub sbInitCombo()
        fnSetAutoComboShop(cboShopKey, "")

        ' The shop combo appears only for a sale with a member and more than one listed shop;
        ' otherwise the form title stays visible.
        If intMemberKey <> -99 Then				'회원 지정된 경우 지점콤보 활성화
            If cboShopKey.Items.Count > 1 Then					'2개 이상 지점 사용중이면 지점콤보 활성화
                If VARS_SHOP_KEY > 0 Then cboShopKey.fnSetKey("") = CStr(VARS_SHOP_KEY)
                cboShopKey.Visible = True
                lblFormTitle.Visible = False
            End If
        End If

        ' Runs before a type button is clicked so intGroupKey already holds its resolved group.
        update_product_group()

        ' With -1, PAYNEW_TYPE picks the button, and a saved value other than 0, 4 or 5 clicks
        ' none; an explicit type such as 99 also clicks none.
        If intProductType = -1 Then
            Select Case My.Settings.PAYNEW_TYPE
                Case 0
                    btnProductType0.PerformClick()
                Case 4
                    btnProductType4.PerformClick()
                Case 5
                    btnProductType5.PerformClick()
            End Select
        Else
            If intProductType = 0 Then
                btnProductType0.PerformClick()
            ElseIf intProductType = 4 Then
                btnProductType4.PerformClick()
            ElseIf intProductType = 5 Then
                btnProductType5.PerformClick()
            End If
        End If
    End Sub

    Private Sub sbInitKsNet()
        ' The KsNetPrint object is created even when the terminal is disabled; the icon shows only
        ' when VAR_KSNET_VALID_TF is set, and then reflects whether the port opened.
        ksnet = New KsNetPrint(Me.Handle)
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
    End Sub
    ''' <summary>
    ''' Returns the same ArrayList object held in arrSelected, not a copy.
    ''' </summary>
    Function fnGetSelectProduct() As ArrayList
        Return arrSelected
    End Function
    Function fnGetTransactionKey() As Integer
        Return intResultTranKey
    End Function

    Sub update_list()

    End Sub

    Private Sub update_product_group()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dt As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_SELECT_COUNT",
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            Dim intAllCnt As Integer = 0
            Dim intFavorCnt As Integer = 0

            ' If several rows come back the last row's counts win; with no rows both stay 0 and
            ' the popular button is omitted.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    intAllCnt = CInt(row("ProductCnt"))
                    intFavorCnt = CInt(row("FavorCnt"))
                Next
            End If

            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT",
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            pnlCategory.Controls.Clear()

            Dim btnSize As Integer = 32

            ' Fewer than 5 group rows get 56-pixel-high buttons; otherwise every group button is
            ' 32 pixels high.
            If dt.Rows.Count < 5 Then btnSize = 56

            Dim btn As RiverControl.RiverButton

            If intFavorCnt > 0 Then		'4.0버전 인기상품 그룹 추가
                btn = New RiverControl.RiverButton
                btn.Size = New Size(120, btnSize)
                btn.Margin = New Padding(0, 0, 8, 0)
                btn.Padding = New Padding(0)
                btn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_White_LightSteelBlue
                btn.Font = New Font(Me.Font, FontStyle.Bold)
                btn.ForeColor = Color.SteelBlue
                btn.Text = "인기 상품"
                ' Tag carries the group key for MenuGroupClick: -2 for popular items, -1 for all
                ' groups, otherwise the row's GroupKey.
                btn.Tag = -2
                AddHandler btn.Click, AddressOf MenuGroupClick
                pnlCategory.Controls.Add(btn)

                If intGroupKey = -99 Then intGroupKey = -2
            End If

            btn = New RiverControl.RiverButton
            btn.Size = New Size(120, btnSize)
            btn.Margin = New Padding(0, 0, 8, 0)
            btn.Padding = New Padding(0)
            btn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_White_LightSteelBlue
            btn.Font = New Font(Me.Font, FontStyle.Bold)
            btn.ForeColor = Color.SteelBlue
            btn.Text = "전체 그룹"
            btn.Tag = -1
            AddHandler btn.Click, AddressOf MenuGroupClick
            pnlCategory.Controls.Add(btn)

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    btn = New RiverControl.RiverButton
                    btn.Size = New Size(120, btnSize)
                    btn.Margin = New Padding(0, 0, 8, 0)
                    btn.Padding = New Padding(0)
                    btn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_White_LightSteelBlue
                    btn.Text = row("GroupName").ToString
                    btn.Tag = CInt(row("GroupKey"))
                    AddHandler btn.Click, AddressOf MenuGroupClick
                    pnlCategory.Controls.Add(btn)

                    ' Only the first group fills the sentinel; with no popular items and groups 7
                    ' then 9, intGroupKey becomes 7. A group already chosen is never overwritten
                    ' on a later rebuild.
                    If intGroupKey = -99 Then intGroupKey = CInt(row("GroupKey"))
                Next
            End If

            ' No popular items and no groups: fall back to all groups.
            If intGroupKey = -99 Then intGroupKey = -1
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' dtProduct keeps the full result so update_product_view can tell when rows exceed the
            ' display limit.
            dtProduct = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                               New SqlParameter("@ProductType", intProductType),
                                               New SqlParameter("@GroupKey", intGroupKey),
                                               New SqlParameter("@SearchKeyword", txtSearchKeyword.Text),
                                               New SqlParameter("@SetProductTF", chkSetProductTF.Checked),
                                               New SqlParameter("@SoldOutTF", chkSoldOutTF.Checked),
                                               New SqlParameter("@UseOnlyTF", True))

            ' The panel is hidden while rebuilding and shown again in Finally even if the query
            ' fails.
            pnlMenu.Visible = False
            ' Disposing a child control removes it from its parent's collection, so index 0 is
            ' always the next one and the loop ends once the panel is empty.
            While pnlMenu.Controls.Count > 0
                pnlMenu.Controls(0).Dispose()
            End While
            pnlMenu.Controls.Clear()

            update_product_view()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMenu.Visible = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_product_view()
        Try
            Dim intCnt As Integer = 0
            Dim intMaxCnt As Integer = 100			'최대표시 상품수(속도문제)

            If dtProduct.Rows.Count > 0 Then
                ' Only the first 100 rows become items; after the loop intCnt equals the number
                ' shown, so 150 rows leaves intCnt = 100.
                For intCnt = 0 To Math.Min(dtProduct.Rows.Count, intMaxCnt) - 1
                    Dim row As DataRow = dtProduct.Rows(intCnt)
                    Dim ucProduct = New ucProductItem(CInt(row("ProductKey")), CStr(row("ProductName")), CStr(row("ProductDesc")), CStr(row("ProductDescUrl")), CInt(row("ProductPrice")), CInt(row("MemberPoint")), CBool(row("StockTF")), CInt(row("StockCount")), CInt(row("OptionCount")))
                    With ucProduct
                        .Size = New Size(VARS_PAY_ITEM_SIZE, 72)
                        .Margin = New Padding(0, 0, 8, 8)
                        .fnSetDataRow(row)
                        ' Colour marks the product type; type 5 products keep the item's default
                        ' colour.
                        Select Case CInt(row("ProductType"))
                            Case 0
                                .fnSetBackColor(Color.MediumSeaGreen)
                            Case 4
                                .fnSetBackColor(Color.DarkOrange)
                            Case 99
                                .fnSetBackColor(Color.Gold)
                        End Select
                        AddHandler .Click, AddressOf MenuClick
                        ' A ProductModified event from any item reloads the whole list with the
                        ' current filters.
                        AddHandler .ProductModified, AddressOf update_product
                    End With
                    pnlMenu.Controls.Add(ucProduct)
                Next

                ' The warning panel shows only when rows were left out, which means more than 100
                ' rows. With no rows the panel is hidden.
                If intCnt < dtProduct.Rows.Count Then
                    pnlTooManyProduct.Visible = True
                Else
                    pnlTooManyProduct.Visible = False
                End If
            Else
                pnlTooManyProduct.Visible = False
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
            Return
        End Try
    End Sub

End Class
