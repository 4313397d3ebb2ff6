' Presents a coupon dialog for one member's purchase, built from the member key and the total
' price passed to the constructor. The user enters a coupon number and btnCouponValidate_Click
' checks it through the CS_COUPON_SELECT_MEMBER procedure. A valid coupon fills txtSalePrice,
' stores the coupon keys and locks the number field. btnOk_Click then asks for confirmation and
' closes with DialogResult.OK. The caller should read the three fnGet functions only after that
' result, because they return zero until a coupon has been validated.
Imports System.Data.SqlClient
Imports RiverControl.RcUserLib

Public Class frmMemberCouponApply
    Private intMemberKey As Integer = 0
    Private lngSumPrice As Long = 0
    ''' <summary>
    ''' Stays 0 until a returned row passes every check; fnGetCouponNumberKey works the same way.
    ''' </summary>
    Private intCouponKey As Integer = 0
    Private intCouponNumberKey As Integer = 0

    Public Sub New(ByVal MemberKey As Integer, ByVal SumPrice As Long)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        intMemberKey = MemberKey
        lngSumPrice = SumPrice
    End Sub

    Public Function fnGetCouponKey() As Integer
        Return intCouponKey
    End Function

    Public Function fnGetCouponNumberKey() As Integer
        Return intCouponNumberKey
    End Function

    ''' <summary>
    ''' Reads the discount back from the textbox, so it returns whatever the last successful
    ''' validation wrote there.
    ''' </summary>
    Public Function fnGetSalePrice() As Long
        Return txtSalePrice.GetMoneyValue
    End Function

    Private Sub frmMemberCouponApply_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtSumPrice.SetMoneyValue = lngSumPrice
    End Sub


    Private Function fnFormValidCheck() As Boolean
        ' The panel and buttons are disabled before the checks, and btnOk_Click re-enables them
        ' whichever way this returns.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' The number field is disabled only after a successful validation, so an enabled field
        ' means no coupon has been accepted yet.
        If txtCouponNumber.Enabled = True Then
            ShowMsg("적용할 할인쿠폰을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If ShowMsg(fnFormatComma(txtSalePrice.GetMoneyValue) & "원 할인 적용하시겠습니까?" & vbCrLf & "(쿠폰 적용시 기존 적용한 할인은 초기화 됩니다.)",
                   MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        Else
            Return True
        End If
    End Function


    Private Sub btnCouponValidate_Click(sender As Object, e As EventArgs) Handles btnCouponValidate.Click
        If txtCouponNumber.Text.Length = 0 Then
            ShowMsg("할인쿠폰 번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim blnOk As Boolean = False

            dt = fnGetExecProcSelect(SV_MAIN, "CS_COUPON_SELECT_MEMBER",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@MemberKey", intMemberKey),
                                     New SqlParameter("@CouponNumber", txtCouponNumber.Text),
                                     New SqlParameter("@AnyMemberTF", chkAnyMemberTF.Checked))

            ' Every row is evaluated. With several rows, the last row's status text wins, blnOk is
            ' set if any row passed, and the keys come from the last row that passed.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Checks run in this order: already used, then expired, then below the minimum
                    ' payment. Only the first failing reason is shown.
                    If dr("UseTF") Then
                        txtCouponStatus.Text = "이미 사용한 할인쿠폰입니다. (" & fnFormatDate(dr("UseDate")) & " 사용)"
                    ElseIf dr("LimitDate") < Now Then
                        txtCouponStatus.Text = "사용할 수 있는 기간이 지난 할인쿠폰입니다."
                    ElseIf dr("MinPayPrice") > lngSumPrice Then
                        txtCouponStatus.Text = fnFormatComma(dr("MinPayPrice")) & "원 이상 결제시 사용할 수 있는 쿠폰입니다."
                    Else
                        If CInt(dr("SaleRate")) > 0 Then
                            txtCouponStatus.Text = dr("CouponTitle") & " / " & dr("SaleRate") & "% 할인 쿠폰"

                            Dim lngPrice As Long = 0
                            ' The total times the rate over 100 gives a Double, which is rounded
                            ' to the nearest whole number (ties to even) when stored in the Long.
                            ' For example, 35,000 at 10% gives 3,500.
                            lngPrice = (lngSumPrice * dr("SaleRate")) / 100

                            ' A MaxSalePrice of 0 means no cap. Otherwise, for example, a computed
                            ' 3,500 with a cap of 3,000 becomes 3,000.
                            If dr("MaxSalePrice") > 0 And lngPrice > dr("MaxSalePrice") Then
                                lngPrice = dr("MaxSalePrice")
                            End If

                            txtSalePrice.SetMoneyValue = lngPrice
                        ElseIf CInt(dr("SalePrice")) > 0 Then
                            txtCouponStatus.Text = dr("CouponTitle") & " / " & fnFormatComma(dr("SalePrice")) & "원 할인 쿠폰"

                            txtSalePrice.SetMoneyValue = dr("SalePrice")
                        End If

                        intCouponKey = dr("CouponKey")
                        intCouponNumberKey = dr("CouponNumberKey")
                        blnOk = True
                    End If
                Next
            Else
                txtCouponStatus.Text = "할인쿠폰이 없습니다. 쿠폰번호를 확인하여 주세요."
            End If

            If blnOk = True Then
                txtCouponStatus.ForeColor = Color.MediumSeaGreen
                ' Locking the field and the validate button fixes the accepted coupon;
                ' fnFormValidCheck relies on this state.
                txtCouponNumber.Enabled = False
                btnCouponValidate.Enabled = False
            Else
                txtCouponStatus.ForeColor = Color.OrangeRed
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        Else
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            ' Setting DialogResult closes the modal form and returns OK to the caller.
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub txtCouponNumber_GotFocus(sender As Object, e As EventArgs) Handles txtCouponNumber.GotFocus
        ' While the coupon field has focus, pressing Enter runs validation instead of confirming.
        Me.AcceptButton = btnCouponValidate
    End Sub

    Private Sub txtCouponNumber_Leave(sender As Object, e As EventArgs) Handles txtCouponNumber.Leave
        Me.AcceptButton = btnOk
    End Sub
End Class
