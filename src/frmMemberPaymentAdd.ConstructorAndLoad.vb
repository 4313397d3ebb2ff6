' Sets up the member sales-payment dialog. The constructors store the member key and, optionally,
' the keys of an existing payment, reservation and payment in fields. The Load handler then fills
' the combos and sets up controls from settings and global flags. Next it loads the member and
' product lists, fills the side member panel, and only then adds reserved or earlier-payment
' products. The private fields hold the keys, pay method, amounts, points and coupon state that
' the form works on.
Partial Public Class frmMemberPaymentAdd
    Inherits RenriLia.frm00ShowDialog

    Private intMemberKey As Integer = 0
    Private intMemberPaymentKey As Integer = 0
    Private intProductKey As Integer = 0
    Private intReserveKey As Integer = 0
    Private intPaymentKey As Integer = 0
    Private strPayMethod As String = "현금"
    Private intPayCash As Integer = 0
    Private intPayCredit As Integer = 0
    Private intPriceTaxFree As Integer = 0
    Private intProductPriceSum As Long = 0
    Private intProductPayPrice As Long = 0
    Private intPayPoint As Long = 0
    Private intCouponKey As Integer = 0
    Private intCouponNumberKey As Integer = 0
    Private intKsCatKey As Integer = 0
    ''' <summary>
    ''' Stays False until update_member and update_product have run during Load, marking when the
    ''' initial lists are filled.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' The payment, reservation and payment keys stay 0 here, so Load skips loading reserved or
    ''' earlier-payment products.
    ''' </summary>
    Public Sub New(MemberKey As Integer)
        InitializeComponent()

        intMemberKey = MemberKey
    End Sub

    Public Sub New(MemberKey As Integer, MemberPaymentKey As Integer, Optional ReserveKey As Integer = 0, Optional PaymentKey As Integer = 0)
        InitializeComponent()

        intMemberKey = MemberKey
        intMemberPaymentKey = MemberPaymentKey
        intReserveKey = ReserveKey
        intPaymentKey = PaymentKey
    End Sub

    Private Sub frmMemberPaymentAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCombo()
        cboPaymentUserName.Text = VARS_LOGIN_USER_NAME

        chkPointDepositTF.Checked = My.Settings.CONFIG_PAYMENT_POINT_TF

        chkPrintTF.Checked = My.Settings.CONFIG_PRINT_RECEIPT_TF

        ' The printer object is bound to this form's window handle, and its port check picks the
        ' on or off POS icon.
        ksnet = New KsNetPrint(Me.Handle)

        If VAR_KSNET_VALID_TF Then
            If (ksnet.fnGetPortOpenTF = True) Then
                lblPosModeStatus.Image = My.Resources.pos_on
            Else
                lblPosModeStatus.Image = My.Resources.pos_off
            End If
            lblPosModeStatus.Visible = True
        Else
            lblPosModeStatus.Visible = False
        End If

        ' The stock and option columns share one slot: a width of 60 shows one column and a width
        ' of 0 hides the other.
        If VARS_USE_STOCK_TF Then
            chProductStock.Width = 60
            chProductOption.Width = 0
            chkSoldOutTF.Visible = True
        Else
            chProductStock.Width = 0
            chProductOption.Width = 60
            chkSoldOutTF.Visible = False
        End If

        If VARS_USE_POINT_TF = False Then
            txtMemberUsePoint.Enabled = False
            chkPointUseTF.Enabled = False
            txtProductPoint.Enabled = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Enabled = False
        End If

        update_member()
        update_product()

        FORM_LOAD_COMPLETE_TF = True

        UcSideMemberInfo1.sbSetMemberInfo("A", intMemberKey)
        UcSideMemberInfo1.sbSetSmsSend("판매 등록 알림", True)

        ' The point-use checkbox is enabled only when the side panel reports a nonzero point
        ' balance for the member.
        If UcSideMemberInfo1.fnGetMemberPoint = 0 Then
            chkPointUseTF.Enabled = False
        Else
            chkPointUseTF.Enabled = True
        End If

        ' A key greater than 0 means the dialog was opened for an existing reservation or payment,
        ' so its products are loaded in.
        If intReserveKey > 0 Then
            update_reserve_product()
        End If

        If intPaymentKey > 0 Then
            update_payment_product()
        End If

        ' With an empty product list, the warning is shown and the barcode, add, remove and OK
        ' buttons are disabled.
        If lvProduct.Items.Count = 0 Then
            ShowMsg("판매할 상품이 없습니다. 설정에서 먼저 상품을 등록하거나 단순 매출 등록을 하여주세요.", MsgBoxStyle.Exclamation)
            btnBarCodeSearch.Enabled = False
            btnProductAdd.Enabled = False
            btnProductRemove.Enabled = False
            btnOk.Enabled = False
        End If

        ' A member key of -1 turns off coupons and point deposit and forces automatic points; when
        ' app use is on, the point request box is shown checked in their place.
        If intMemberKey = -1 Then
            btnCouponApply.Enabled = False
            chkPointDepositTF.Checked = False
            chkPointDepositTF.Enabled = False
            chkAutoPointTF.Checked = True
            chkAutoPointTF.Enabled = False

            If VARS_APP_USE_TF Then
                chkPointDepositTF.Visible = False
                chkAutoPointTF.Visible = False
                chkPointReqTF.Visible = True
                chkPointReqTF.Checked = True
            End If
        End If

        ' A side panel key of -2 means the member is gone, so the dialog closes with Cancel.
        If UcSideMemberInfo1.fnGetMemberKey = -2 Then
            ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", MsgBoxStyle.Exclamation)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If

        btnOk.Focus()
    End Sub

    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' When the form is shown modeless, the rsModal control is hidden and the message text is
        ' shown.
        If Modal = False Then
            rsModal.Visible = False

            txtModalMsg.Visible = True
        End If
    End Sub

    Private Sub sbInitCombo()
        fnSetAutoComboShop(cboShopKey, "")
        ' The shop combo is shown only when it has more than one entry. It preselects the global
        ' shop key when that key is positive and takes the title label's place.
        If cboShopKey.Items.Count > 1 Then
            If VARS_SHOP_KEY > 0 Then
                cboShopKey.fnSetKey("") = VARS_SHOP_KEY
            End If
            cboShopKey.Visible = True
            lblFormTitle.Visible = False
        End If

        fnSetAutoComboProductType(cboProductType, "판매 형태")
        fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹")
        fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)

        ' Two cash-receipt types are added with codes "0" and "1", and the first is selected by
        ' default.
        cboCashReceiptConsumer.Items.Add(New RiverControl.RcCode("소비자소득공제", "0"))
        cboCashReceiptConsumer.Items.Add(New RiverControl.RcCode("사업자지출증빙", "1"))
        cboCashReceiptConsumer.SelectedIndex = 0
    End Sub
End Class
