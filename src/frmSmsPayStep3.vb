' Collects the final details of a purchase: it shows the buyer and product, lets the user pick one
' payment method, records a payment row in the database and, for paid online methods, opens the
' payment page in a browser. The constructor stores the buyer and product values, and the Load
' handler fills the form. Load also restricts the method buttons by product code, price and the
' banking-only flag. The caller must set AddMonth before showing the form, because the coupon
' check in update_info reads it during Load. After the dialog returns OK, the caller reads the pay
' key, request URL and method through the three getter functions.
Imports RiverControl.RcUserLib
Imports RiverControl
Public Class frmSmsPayStep3
    Inherits frm00ShowDialog
    Dim intUserKey As Integer = 0
    Dim strUserName As String = ""
    Dim strUserMobile As String = ""
    Dim strUserEmail As String = ""
    Dim strProductCode As String = ""
    Dim strProductName As String = ""
	Dim intPayPrice As Integer = 0
	''' <summary>
	''' Holds the selected method's Korean label; it is written to the database as ReqMethod, sent
	''' in the payment query and compared literally in fnFormValidCheck and btnOk_Click, so the
	''' button handlers must keep these exact strings.
	''' </summary>
	Dim strPayMethod As String = "카드"
	Dim blnBankingOnlyTF As Boolean = False
	''' <summary>
	''' Stays 0 until btnOk_Click inserts the payment row; callers reading it after a cancel or
	''' failure get 0.
	''' </summary>
	Dim intPayKey As Integer = 0
	Dim strPayReqUrl As String = ""
    Public Property AddMonth() As Integer
    Public Property MonthPrice() As Integer
    Public Property PremiumPriceKey() As Integer
    Public Property LimitIdx() As Integer
    Public Property PayOption() As String = ""
    Public Property EtcMemo() As String = ""

    Public Sub New(ByVal UserKey As Integer, ByVal UserName As String, ByVal UserMobile As String, ByVal UserEmail As String,
				   ByVal ProductCode As String, ByVal ProductName As String, ByVal PayPrice As Integer, Optional ByVal BankingOnlyTF As Boolean = False)

        InitializeComponent()

        intUserKey = UserKey
        strUserName = UserName
        strUserMobile = UserMobile
        strUserEmail = UserEmail
        strProductCode = ProductCode
        strProductName = ProductName
		intPayPrice = PayPrice
		blnBankingOnlyTF = BankingOnlyTF

	End Sub

	Private Sub frmSmsPayStep3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUserName.Text = strUserName
        txtUserMobile.Text = strUserMobile
        txtProductName.Text = strProductName

        txtPayPrice.Text = fnFormatComma(intPayPrice) & "원 (VAT포함)"
        ' Must run before the banking-only branch, because update_info can hide btnPayMethod5 and
        ' the branch below makes it visible again.
        update_info()

		If blnBankingOnlyTF = True Then
			btnPayMethod5.Visible = True
			' PerformClick runs btnPayMethod5_Click, so strPayMethod becomes the bank-deposit
			' label before the other buttons are disabled.
			btnPayMethod5.PerformClick()

			btnPayMethod1.Enabled = False
			btnPayMethod2.Enabled = False
			btnPayMethod3.Enabled = False
			btnPayMethod4.Enabled = False

		Else
			' A "rent" product leaves only card payment enabled; an "sms" product only loses
			' mobile-phone payment.
			If strProductCode.Equals("rent") Then
				btnPayMethod2.Enabled = False
				btnPayMethod3.Enabled = False
				btnPayMethod4.Enabled = False
				btnPayMethod5.Enabled = False
			ElseIf strProductCode.Equals("sms") Then
				btnPayMethod4.Enabled = False
			End If

		End If

		' A free order keeps only the first button, now relabelled as free payment. The default
		' card method then reaches btnOk_Click, but the payment page is skipped there because the
		' price is 0.
		If intPayPrice = 0 Then
			btnPayMethod1.Text = "무료 결제"
			btnPayMethod2.Visible = False
			btnPayMethod3.Visible = False
			btnPayMethod4.Visible = False
			btnPayMethod5.Visible = False

			btnOk.Text = "확인"
		End If
	End Sub

	Public Function fnGetPayKey() As Integer
		Return intPayKey
	End Function

	Public Function fnGetPayReqUrl() As String
		Return strPayReqUrl
	End Function

	Public Function fnGetPayMethod() As String
		Return strPayMethod
	End Function

	Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The bank-deposit button is shown only for company accounts; with several rows, the
            ' last row decides both the flag and the visibility.
            dt = DBCONN.fnGetExecProcSelect(0,
                           "CS_USER_COMPANYINFO_SELECT",
                           New SqlClient.SqlParameter("@UserKey", intUserKey))
            Dim blnCompanyTF As Boolean = False
            If dt.Rows.Count > 0 Then
                For Each drw As DataRow In dt.Rows
                    blnCompanyTF = CBool(drw("CompanyTF"))
                    btnPayMethod5.Visible = blnCompanyTF
                Next
            End If
            ' A coupon is offered only to a company buying "limitdate" when the price is at least
            ' 200000 or at least 12 months are added. For example, 150000 with AddMonth 12
            ' qualifies, and 199000 with AddMonth 6 does not.
            If blnCompanyTF AndAlso
                strProductCode.Equals("limitdate") AndAlso
                    ((intPayPrice >= 200000) Or (AddMonth >= 12)) Then
                dt = DBCONN.fnGetExecProcSelect(1,
                           "CO_CALROFEN..CS_PAYCFG_SELECT")
                If dt.Rows.Count > 0 Then
                    For Each drw As DataRow In dt.Rows
                        If CBool(drw("MobileCouponTF")) Then
                            pnlMobileCouponOn.Visible = True
                            txtGoodsName.Text = drw("GoodsName").ToString & " 증정"
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

	''' <summary>
	''' Disables the form while checking, and leaves it disabled when it returns True; the Finally
	''' block in btnOk_Click re-enables it.
	''' </summary>
	Private Function fnFormValidCheck() As Boolean
		pnlMain.Enabled = False
		btnOk.Enabled = False
		btnCancel.Enabled = False

		If pnlMobileCouponOn.Visible Then
			' With the coupon panel shown, choosing account transfer or virtual account asks
			' whether to switch methods. Answering Yes returns False so the user can choose again,
			' and answering No continues with the chosen method.
			If (strPayMethod = "계좌이체") Or (strPayMethod = "가상계좌") Then
				If ShowMsg("무통장 입금으로 결제시 모바일 쿠폰을 발송해 드립니다. 결제 방법을 변경하시겠습니까?",
							MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.Yes Then
					Return False
				End If
			End If
		End If

		Return True
	End Function

	Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
		' On a failed check the controls are re-enabled here, because the Try and Finally below
		' have not started yet.
		If fnFormValidCheck() = False Then
			pnlMain.Enabled = True
			btnOk.Enabled = True
			btnCancel.Enabled = True
			Exit Sub
		End If

		Try
			Me.Cursor = Cursors.WaitCursor

			Dim strHash As String = ""
			Dim strParameter As String = ""
			Dim blnTaxTF As Boolean = False
			Dim blnCashTF As Boolean = False
			Dim intCashUse As Integer = 1
			Dim strCashNumber As String = ""

			' Bank deposit first asks for receipt details in frmSmsPayStep4. The tax-invoice and
			' cash-receipt flags are always opposites. Cancelling that dialog exits, and the
			' Finally block still restores the controls.
			If strPayMethod = "무통장" Then
				Using frm As New frmSmsPayStep4(intUserKey)
				If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
					blnTaxTF = frm.fnGetTaxReqTF
                    blnCashTF = Not frm.fnGetTaxReqTF
                    intCashUse = frm.fnGetCashReceiptUse
                    strCashNumber = frm.fnGetCashNumber
                Else
					Exit Sub
				End If
				End Using
			End If

            '프로젝트키 및 거래키 생성
            intPayKey = DBCONN.fnGetExecProcScalar(1,
                    "CO_CALROFEN..CS_PAY_INSERT",
                     New SqlClient.SqlParameter("@ProjectKey", 15),
                    New SqlClient.SqlParameter("@UserKey", intUserKey),
                    New SqlClient.SqlParameter("@PayDiv", strProductCode),
                    New SqlClient.SqlParameter("@PayOption", PayOption),
                    New SqlClient.SqlParameter("@ReqPrice", intPayPrice),
                    New SqlClient.SqlParameter("@ReqMethod", strPayMethod),
                    New SqlClient.SqlParameter("@UserName", strUserName),
                    New SqlClient.SqlParameter("@UserMobile", strUserMobile),
                    New SqlClient.SqlParameter("@UserEmail", strUserEmail),
                    New SqlClient.SqlParameter("@AddMonth", AddMonth),
                    New SqlClient.SqlParameter("@MonthPrice", MonthPrice),
                    New SqlClient.SqlParameter("@PremiumPriceKey", PremiumPriceKey),
                    New SqlClient.SqlParameter("@LimitIdx", LimitIdx),
                    New SqlClient.SqlParameter("@TaxReqTF", blnTaxTF),
                    New SqlClient.SqlParameter("@CashReqTF", blnCashTF),
                    New SqlClient.SqlParameter("@CashReceiptUse", intCashUse),
                    New SqlClient.SqlParameter("@CashNumber", strCashNumber),
                    New SqlClient.SqlParameter("@EtcMemo", EtcMemo))
            ' The insert result picks the outcome: a positive key is success, -1 means the product
            ' can no longer be bought, and any other value is treated as a program error.
            If intPayKey > 0 Then
                ' Only paid, non-bank-deposit orders open the web payment page. Free orders and
                ' bank deposits still close the dialog with OK.
                If (strPayMethod <> "무통장") And (intPayPrice > 0) Then '0원이면 PG결제 할 필요 없다.
                    ' The project key 15 used in this hash and in the encrypted query must match
                    ' the ProjectKey given to CS_PAY_INSERT.
                    strHash = fnGetMD5(CStr(15) & CStr(intUserKey) & CStr(intPayKey) & "YOUR_HASH_SALT")
                    strParameter = "q=" & fnGetEncryptAES(String.Format("ProjectKey={0}&PayKey={1}&PayMethod={2}&hash={3}",
                                          15, intPayKey, strPayMethod, strHash), "YOUR_AES_KEY")
                    ' Stored so the caller can read it back through fnGetPayReqUrl after the
                    ' dialog closes.
                    strPayReqUrl = "https://payment-gateway.example/pay/?" & strParameter
                    fnShowWebPage(strPayReqUrl)
                End If
                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intPayKey = -1 Then
                ShowMsg("더이상 구매를 진행할 수 없는 상품입니다.", MsgBoxStyle.Exclamation)
            Else
                ShowMsg(
                    "프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnZensatecCompany_Click(sender As Object, e As EventArgs) Handles btnZensatecCompany.Click
        fnShowWebPage("http://vendor-site.example/service/company/company_registration.jpg")

    End Sub

    Private Sub btnTranReceipt_Click(sender As Object, e As EventArgs) Handles btnTranReceipt.Click
        ' Prints a transaction statement, while btnTranEstimate prints an estimate valid for one
        ' month; both use sbTranPrint.
        sbTranPrint("거래명세표", "납품일자", "", "아래와 같이 계산합니다.")

    End Sub

    Private Sub btnTranEstimate_Click(sender As Object, e As EventArgs) Handles btnTranEstimate.Click
        sbTranPrint("견적서", "견적일자", "1개월", "아래와 같이 견적합니다.")

    End Sub

    Private Sub sbTranPrint(ByVal strPrintTitle As String, ByVal strPrintPayDate As String, ByVal strValidDate As String, ByVal strPayMessage As String)
        Try
            Dim fmPrint As New RiverControl.TranPrint(Icon, strPrintTitle, strPrintPayDate, "", False)
            fmPrint.BuyerNum = ""
            fmPrint.BuyerCompany = VARS_LOGIN_COMPANY_TITLE
            fmPrint.BuyerName = strUserName
            fmPrint.BuyerTel = strUserMobile
            fmPrint.BuyerPayDate = Now()
            fmPrint.BuyerValidDate = strValidDate
            fmPrint.BuyerPayMessage = strPayMessage

            Dim ti As New RiverControl.TranItem
            ' The price is taken as VAT-inclusive, so the supply price is the price divided by 1.1
            ' and rounded to an Integer; the VAT is the remainder. For example, 22000 gives a
            ' supply price of 20000 and VAT of 2000.
            Dim intPriceOneVAT As Integer = intPayPrice / 1.1
            ti.ProductName = strProductName
            ti.ProductStd = PayOption
            ti.PriceOne = intPriceOneVAT
            ti.PriceSum = intPriceOneVAT
            ti.UnCollect = 0
            ti.PriceVat = intPayPrice - intPriceOneVAT
            fmPrint.add(ti)

            '판매자정보
            Try
                dt = DBCONN.fnGetExecProcSelect(1,
                           "PJ_PublicServiceDB..USP_CISO_INFO_SELECT")
                If dt.Rows.Count > 0 Then
                    For Each drw As DataRow In dt.Rows
                        ' If the query returns several rows, the last row's seller values are the
                        ' ones printed.
                        fmPrint.SellerNum = drw("CisoNum")
                        fmPrint.SellerCompany = drw("CisoCompany")
                        fmPrint.SellerOwner = drw("CisoOwner")
                        fmPrint.SellerDojang = fnConvertDBByteToImage(CType(drw("CisoDojang"), Byte()))
                        fmPrint.SellerAddress = drw("CisoAddress")
                        fmPrint.SellerType = drw("CisoType")
                        fmPrint.SellerItem = drw("CisoItem")
                        fmPrint.SellerEmail = drw("CisoEmail")
                        fmPrint.SellerTel = ""
                        fmPrint.SellerBank = ""
                    Next
                End If
            Catch ex As Exception
                fnErrorReport(Text, ex)
            End Try

            fmPrint.sbPrintDocument()

        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each method handler sets the method label and marks only its own button as on, so exactly
    ''' one button shows as selected after any click.
    ''' </summary>
    Private Sub btnPayMethod1_Click(sender As Object, e As EventArgs) Handles btnPayMethod1.Click
		strPayMethod = "카드"
		btnPayMethod1.SetOnOff = True
		btnPayMethod2.SetOnOff = False
		btnPayMethod3.SetOnOff = False
		btnPayMethod4.SetOnOff = False
		btnPayMethod5.SetOnOff = False
	End Sub

	Private Sub btnPayMethod2_Click(sender As Object, e As EventArgs) Handles btnPayMethod2.Click
		strPayMethod = "계좌이체"
		btnPayMethod1.SetOnOff = False
		btnPayMethod2.SetOnOff = True
		btnPayMethod3.SetOnOff = False
		btnPayMethod4.SetOnOff = False
		btnPayMethod5.SetOnOff = False
	End Sub

	Private Sub btnPayMethod3_Click(sender As Object, e As EventArgs) Handles btnPayMethod3.Click
		strPayMethod = "가상계좌"
		btnPayMethod1.SetOnOff = False
		btnPayMethod2.SetOnOff = False
		btnPayMethod3.SetOnOff = True
		btnPayMethod4.SetOnOff = False
		btnPayMethod5.SetOnOff = False
	End Sub

	Private Sub btnPayMethod4_Click(sender As Object, e As EventArgs) Handles btnPayMethod4.Click
		strPayMethod = "휴대폰"
		btnPayMethod1.SetOnOff = False
		btnPayMethod2.SetOnOff = False
		btnPayMethod3.SetOnOff = False
		btnPayMethod4.SetOnOff = True
		btnPayMethod5.SetOnOff = False
	End Sub

	Private Sub btnPayMethod5_Click(sender As Object, e As EventArgs) Handles btnPayMethod5.Click
		strPayMethod = "무통장"
		btnPayMethod1.SetOnOff = False
		btnPayMethod2.SetOnOff = False
		btnPayMethod3.SetOnOff = False
		btnPayMethod4.SetOnOff = False
		btnPayMethod5.SetOnOff = True
	End Sub

End Class
