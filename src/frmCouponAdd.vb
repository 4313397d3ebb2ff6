' Dialog that either collects the settings for a new coupon or edits an existing one, depending on
' whether the constructor got a positive coupon key. In edit mode, Load reads the coupon through
' CS_COUPON_SELECT, fills the fields and locks most of them. OK then writes the title, expiry and
' memo back and logs the change. In create mode, OK only validates and closes with OK, and the
' public getters expose the description, a discount label and the expiry as display strings. The
' template button can prefill the fields from frmAutoCouponList, and the radio handler enables
' only the inputs for the selected discount kind.
Imports System.Data.SqlClient
Imports RiverControl
Public Class frmCouponAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero means create mode; a positive value means edit mode, and that coupon is loaded on Load.
    ''' </summary>
    Private intCouponKey As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(CouponKey As Integer)
        InitializeComponent()

        intCouponKey = CouponKey
    End Sub

    Public Function fnGetCouponDesc() As String
        Return txtCouponDesc.Text
    End Function

    ''' <summary>
    ''' Builds a label from whichever discount kind is selected: a rate of 10 gives "10% 할인", while
    ''' a fixed amount is passed through RcUserLib.fnFormatComma before the "원 할인" suffix.
    ''' </summary>
    Public Function fnGetSalePrice() As String
        Dim _SalePrice As String = ""

        If rdoSaleType.Checked Then
            _SalePrice = txtSaleRate.GetMoneyValue & "% 할인"
        Else
            _SalePrice = RcUserLib.fnFormatComma(txtSalePrice.GetMoneyValue) & "원 할인"
        End If

        Return _SalePrice
    End Function

    Public Function fnGetLimitDate() As String
        ' Formats the expiry with year, month and day unit suffixes, for display only.
        Return dtpLimitDate.Value.ToString("yyyy년 MM월 dd일")
    End Function

    Private Sub frmCouponAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Default expiry is one month ahead. In edit mode, update_coupon runs after this line and
        ' replaces it with the stored date.
        dtpLimitDate.Value = Now.AddMonths(1)

        If intCouponKey > 0 Then
            update_coupon()
        End If
    End Sub
    Private Sub update_coupon()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_COUPON_SELECT", New SqlParameter() _
                                                            {
                                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                New SqlParameter("@CouponKey", intCouponKey)
                                                            })

            If dt.Rows.Count > 0 Then
                ' Every returned row overwrites the same controls, so with several rows the last
                ' one wins.
                For Each rowInfo As DataRow In dt.Rows
                    txtCouponTitle.Text = rowInfo("CouponTitle").ToString
                    txtCouponDesc.Text = rowInfo("CouponDesc").ToString

                    ' A positive rate selects percentage mode; otherwise a positive fixed price
                    ' selects amount mode. If both are zero, the radio button keeps its current
                    ' state.
                    If rowInfo("SaleRate") > 0 Then
                        rdoSaleType.Checked = True
                        txtSaleRate.SetMoneyValue = rowInfo("SaleRate")
                        txtMaxSalePrice.SetMoneyValue = rowInfo("MaxSalePrice")
                    ElseIf rowInfo("SalePrice") > 0 Then
                        rdoSaleType.Checked = False
                        txtSalePrice.SetMoneyValue = rowInfo("SalePrice")
                    End If

                    txtMinPayPrice.SetMoneyValue = rowInfo("MinPayPrice")
                    dtpLimitDate.Value = rowInfo("LimitDate")
                    txtEtcMemo.Text = rowInfo("EtcMemo")

                    ' These are disabled after the switch is set, so any re-enabling done by the
                    ' switch handler has already happened. Title, expiry and memo stay editable,
                    ' matching the fields the update sends.
                    txtCouponDesc.Enabled = False
                    rdoSaleType.Enabled = False
                    txtSaleRate.Enabled = False
                    txtMaxSalePrice.Enabled = False
                    txtSalePrice.Enabled = False
                    txtMinPayPrice.Enabled = False
                    dtpLimitDate.Enabled = True
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The panel and buttons are disabled before any prompt. On failure the caller re-enables
        ' them; on a successful create the dialog simply closes.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Validation runs only when creating. Edits skip it because the discount fields are
        ' locked.
        If intCouponKey = 0 Then
            If rdoSaleType.Checked Then
                ' Clearing the unused amount leaves only one discount kind holding a value.
                txtSalePrice.SetMoneyValue = 0
                ' The rate must fall in the range 1 to 100. For example, 0 and 101 are rejected
                ' and 100 is accepted.
                If txtSaleRate.GetMoneyValue <= 0 Or txtSaleRate.GetMoneyValue > 100 Then
                    ShowMsg("할인 비율은 0에서 100사이의 %(퍼센트)로 입력하여 주세요.", vbExclamation)
                    Return False
                End If
                ' A zero cap is allowed, but only after the user confirms that it means no limit.
                If txtMaxSalePrice.GetMoneyValue = 0 Then
                    If ShowMsg("최대 할인 금액이 0원이면 할인 한도 제한이 없습니다. 그대로 하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.No Then
                        Return False
                    End If
                End If
            Else
                txtSaleRate.SetMoneyValue = 0
                txtMaxSalePrice.SetMoneyValue = 0
                ' This check reads the raw text, so only an empty box or the exact string "0" is
                ' rejected here.
                If txtSalePrice.Text.Length = 0 Or txtSalePrice.Text = "0" Then
                    ShowMsg("할인 금액을 입력하여 주세요.", vbExclamation)
                    Return False
                End If
                If txtMaxSalePrice.GetMoneyValue > 0 And txtSalePrice.GetMoneyValue > txtMaxSalePrice.GetMoneyValue Then
                    ShowMsg("할인 금액이 최대 할인 금액보다 클 수 없습니다.", vbExclamation)
                    Return False
                End If
            End If

            ' A final confirmation is asked before creation is accepted, and answering No keeps
            ' the dialog open.
            If ShowMsg("유효 기간 및 최소 결제 금액 등의 내용을 확인하고 입력한 내용으로 쿠폰을 생성하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.No Then
                Return False
            End If

        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Return
        End If

        ' Create mode writes nothing to the database here. Closing with OK leaves the values
        ' readable through the public getters.
        If intCouponKey = 0 Then
            DialogResult = DialogResult.OK

            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only the key, title, expiry and memo are sent, matching the fields that stay
            ' editable. The scalar result replaces intCouponKey.
            intCouponKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_COUPON_INSERT", New SqlParameter() _
                {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@CouponKey", intCouponKey),
                    New SqlParameter("@CouponTitle", txtCouponTitle.Text),
                    New SqlParameter("@LimitDate", dtpLimitDate.Value),
                    New SqlParameter("@EtcMemo", txtEtcMemo.Text)
                })
            ' Records a work-log entry that labels this action as a coupon issue edit.
            Call fnAddWorking(WORK_UPDATE, "쿠폰 발행 수정", 0, 0, 0, 0, False)

            ShowMsg("쿠폰 발행 정보가 수정되었습니다.", vbInformation)
            DialogResult = DialogResult.OK

        Catch ex As Exception
            fnErrorReport(Text, ex)

        Finally
            ' Re-enabling in Finally restores the controls after an exception, when the dialog
            ' stays open.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnAutoCouponList_Click(sender As Object, e As EventArgs) Handles btnAutoCouponList.Click
        Try
            Dim frm As New frmAutoCouponList
            If frm.ShowDialog = DialogResult.OK Then
                Dim couponInfo As RcCode = frm.fnGetCouponData

                txtCouponTitle.Text = couponInfo.fnCode("AutoCouponTitle").ToString
                txtCouponDesc.Text = couponInfo.fnCode("AutoCouponDesc").ToString

                ' Uses the same rule as update_coupon to pick the discount kind from the
                ' template's rate and price.
                If couponInfo.fnCode("SaleRate") > 0 Then
                    rdoSaleType.Checked = True
                    txtSaleRate.SetMoneyValue = couponInfo.fnCode("SaleRate")
                    txtMaxSalePrice.SetMoneyValue = couponInfo.fnCode("MaxSalePrice")
                ElseIf couponInfo.fnCode("SalePrice") > 0 Then
                    rdoSaleType.Checked = False
                    txtSalePrice.SetMoneyValue = couponInfo.fnCode("SalePrice")
                End If

                txtMinPayPrice.SetMoneyValue = couponInfo.fnCode("MinPayPrice")
                ' The template's expiry is a period code counted from now, so code 3 gives three
                ' months ahead. Any code outside 0 to 5 leaves the current date unchanged.
                Select Case couponInfo.fnCode("LimitDate")
                    Case 0 'by One Week
                        dtpLimitDate.Value = Now.AddDays(7)
                    Case 1 'by Two Week
                        dtpLimitDate.Value = Now.AddDays(14)
                    Case 2 'by One Month
                        dtpLimitDate.Value = Now.AddMonths(1)
                    Case 3 'by Three Month
                        dtpLimitDate.Value = Now.AddMonths(3)
                    Case 4 'by Six Month
                        dtpLimitDate.Value = Now.AddMonths(6)
                    Case 5 'by One Year
                        dtpLimitDate.Value = Now.AddMonths(12)
                End Select
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Also fires when code sets Checked to a new value, so loading a coupon or template updates
    ''' which inputs are enabled.
    ''' </summary>
    Private Sub rdoSaleType_CheckedChanged() Handles rdoSaleType.CheckedChanged
        txtSaleRate.Enabled = rdoSaleType.Checked
        txtMaxSalePrice.Enabled = rdoSaleType.Checked
        txtSalePrice.Enabled = Not (rdoSaleType.Checked)
    End Sub
End Class
