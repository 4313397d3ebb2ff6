' Builds and prints a 72 mm wide sales receipt with System.Drawing.Printing, and can issue a
' discount coupon while drawing it. Each constructor takes the member key, payment date, method,
' cashier name and point figures plus one item source: a single service, an ArrayList of code
' objects, or a ListView. It then calls initPrint and loads the printer settings, company details
' and member details from stored procedures, in that order. Callers may set the public card-result
' properties and then call sbPrintDocument, which raises pd_PrintPage. That handler totals the
' items into the shared sum fields and draws each section top to bottom by advancing a running y
' position. The loaders and the printing methods report exceptions through
' FUNC_COMMON.fnErrorReport instead of letting them propagate.
Imports System.Drawing.Printing

''' <summary>
''' All receipt data lives here as instance state: constructor arguments, values loaded from the
''' database, and the totals computed while drawing. One instance therefore describes one receipt.
''' </summary>
Public Class PrintReceipt
    Const COLUMN_RCCODE As Integer = 0
    Const COLUMN_NAME As Integer = 1
    Const COLUMN_OPTION As Integer = 2
    Const COLUMN_COUNT As Integer = 3
    Const COLUMN_PRICE As Integer = 4
    Const COLUMN_SALE As Integer = 5
    Const COLUMN_UNCOLLECT As Integer = 6
    Const COLUMN_POINT As Integer = 7

    ''' <summary>
    ''' Printer name chosen by sbUpdateInfo_PrintConfig. It stays empty when neither a matching
    ''' installed printer nor a default printer is found, and then sbPrintDocument leaves the
    ''' PrintDocument on its own printer.
    ''' </summary>
    Dim strPrinter As String = ""
    Dim strPrintTitle As String = ""
    Dim strPrintMent As String = ""
    ''' <summary>
    ''' Display switches read from the user's print settings. They start True. The no-settings
    ''' branch of sbUpdateInfo_PrintConfig overrides some of them but leaves blnReceiptDetailListTF
    ''' True.
    ''' </summary>
    Dim blnReceiptDetailListTF As Boolean = True
    Dim blnReceiptViewTaxTF As Boolean = True
    Dim blnReceiptViewMemberTF As Boolean = True
    Dim blnReceiptViewPayServiceTF As Boolean = True
    Dim blnReceiptViewPointTF As Boolean = True

    ''' <summary>
    ''' Transaction code tested in pd_PrintPage. A1, B1, C1, D1, X1 and Y1 pick the title, and B1,
    ''' D1 and Y1 negate totals in the property-based branch. Any non-empty value adds the approval
    ''' block, so set it before calling sbPrintDocument.
    ''' </summary>
    Public Property strCode As String = ""
    Public Property intInstallment As Integer = 0
    ''' <summary>
    ''' Read only for the C1 and D1 codes, where 0 and 1 choose between the two cash-receipt titles.
    ''' Any other value draws no title at all.
    ''' </summary>
    Public Property intConsumer As Integer = 0

    ''' <summary>
    ''' Totals used only when no service title, ArrayList item or ListView item was supplied.
    ''' intAmountTaxFree is the part kept out of the one-eleventh tax split.
    ''' </summary>
    Public Property intAmount As Long = 0
    Public Property intAmountTaxFree As Long = 0
    Public Property intPriceSale As Long = 0
    Public Property intPriceUnPay As Long = 0

    ''' <summary>
    ''' Approval results printed when strCode is non-empty. Each printed line appears only when its
    ''' string is non-empty, and strResultAuthDateFull is reformatted only when it is exactly 12
    ''' characters long.
    ''' </summary>
    Public Property strResultComNo As String = ""
    Public Property strResultAuthDateFull As String = ""
    Public Property strResultAuthDate As String = ""
    Public Property strResultAuthNum As String = ""
    Public Property strResultVanTR As String = ""
    Public Property strResultCreditComFull As String = ""
    Public Property strResultCreditCom As String = ""
    Public Property strResultCreditNum As String = ""


    ''' <summary>
    ''' Coupon settings loaded with the print configuration. intReceiptCouponCase selects the issue
    ''' rule, and intReceiptCouponCaseValue is that rule's percentage or minimum paid amount.
    ''' </summary>
    Dim blnReceiptAutoCouponTF As Boolean = False            '쿠폰 자동발행
    Dim intReceiptCouponCase As Integer = 0
    Dim intReceiptCouponCaseValue As Integer = 0
    Dim intCouponSaleRate As Integer = 0
    Dim intCouponSalePrice As Integer = 0
    Dim intCouponLimitDate As Integer = 0
    Dim intCouponMinPayPrice As Integer = 0
    Dim intCouponMaxSalePrice As Integer = 0

    '지점(사업장) 정보
    Dim strCompanyTitle As String = ""       '지점명(사업장명)
    Dim strOwnerName As String = ""          '대표자명
    Dim strBusinessNum As String = ""        '사업자번호
    Dim strCompanyAddr As String = ""        '지점주소
    Dim strCompanyType As String = ""        '업태명
    Dim strCompanyItem As String = ""        '업종명
    Dim strCompanyTel As String = ""         '대표전화

    '회원정보
    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Filled by sbUpdateInfo_Member from the member detail and service queries. They keep these
    ''' initial values when a query returns no rows.
    ''' </summary>
    Dim strMemberNo As String = ""
    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""
    Dim intMemberPoint As Integer = 0
    Dim strProductName As String = ""
    Dim intProductType As Integer = 0
    Dim intRemainCount As Integer = 0
    Dim intRemainTime As Integer = 0
    Dim blnLimitMinuteTF As Boolean = False
    Dim strStartDate As String = ""
    Dim strLimitDate As String = ""

    ''' <summary>
    ''' Filled by the ListView constructor. Each item has empty text and only its Tag set to the
    ''' converted code object, which is all pd_PrintPage reads.
    ''' </summary>
    Dim lvList As ListView = New ListView         '결제목록
    ''' <summary>
    ''' The ArrayList constructor stores the caller's list itself, since ArrayList is a reference
    ''' type, so items the caller adds later are also printed.
    ''' </summary>
    Dim arList As ArrayList = New ArrayList       '결제목록

    ''' <summary>
    ''' True for reprints. It hides the earned and used point lines and blocks automatic coupon
    ''' issuing.
    ''' </summary>
    Dim blnRePrintTF As Boolean = False

    ''' <summary>
    ''' Single-service data from the first constructor. A non-empty strServiceProductTitle makes
    ''' pd_PrintPage print this service and ignore both list sources.
    ''' </summary>
    Dim strServiceProductTitle As String = ""
    Dim strServiceOptionName As String = ""
    Dim intServiceSalePrice As Integer = 0
    Dim intServiceUnPayPrice As Integer = 0
    Dim intServicePayPrice As Integer = 0
    Dim blnServiceTaxFreeTF As Boolean = True

    ''' <summary>
    ''' Per-method payment amounts, each printed as its own line only when non-zero. intPointUse
    ''' also appears again in the point section.
    ''' </summary>
    Dim intPayCash As Integer = 0
    Dim intPayCredit As Integer = 0
    Dim intPayBanking As Integer = 0
    Dim intPayEtc As Integer = 0
    Dim intPointUse As Integer = 0
    Dim intPointDeposit As Integer = 0

    ''' <summary>
    ''' Totals filled by pd_PrintPage while it draws the items. They then feed the summary rows, the
    ''' tax block and the coupon threshold. The item branches add to them rather than assign them.
    ''' </summary>
    Dim intPayPriceSum As Long = 0
    Dim intSalePriceSum As Long = 0
    Dim intUnPayPriceSum As Long = 0
    Dim blnTaxFreeTF As Boolean = True
    ''' <summary>
    ''' Payment date text produced by Date.ToString, so its format follows the current culture.
    ''' </summary>
    Dim strPayDate As String = ""
    Dim strPayMethod As String = ""
    Dim strPayUserName As String = ""

    ''' <summary>
    ''' Single-service constructor. Fields are set before initPrint and the three loaders run,
    ''' because sbUpdateInfo_Member queries by intMemberKey; the other two constructors keep the
    ''' same order.
    ''' </summary>
    Sub New(MemberKey As Integer, ProductTitle As String, OptionName As String, SalePrice As Integer, UnPayPrice As Integer, PayPrice As Integer, TaxFreeTF As Boolean,
            PayDate As Date, PayMethod As String, PayUserName As String, PointDeposit As Integer, PointUse As Integer,
            Optional RePrintTF As Boolean = False)

        intMemberKey = MemberKey

        strServiceProductTitle = ProductTitle
        strServiceOptionName = OptionName
        intServiceSalePrice = SalePrice
        intServiceUnPayPrice = UnPayPrice
        intServicePayPrice = PayPrice
        blnServiceTaxFreeTF = TaxFreeTF

        strPayDate = PayDate.ToString
        strPayMethod = PayMethod
        strPayUserName = PayUserName
        intPointDeposit = PointDeposit
        intPointUse = PointUse

        blnRePrintTF = RePrintTF

        ' Builds fonts at rate 1 and sets the StringFormat alignments so the object is usable at
        ' once; pd_PrintPage repeats this at the page's rate.
        Call initPrint()

        Call sbUpdateInfo_PrintConfig()
        Call sbUpdateInfo_Company()
        Call sbUpdateInfo_Member()
    End Sub

    ''' <summary>
    ''' List constructor. Each element is later converted to RcCode in pd_PrintPage, which reads
    ''' fnCode indexes 0 to 6 from it.
    ''' </summary>
    Sub New(MemberKey As Integer, arr As ArrayList, PayDate As Date, PayMethod As String, PayUserName As String, PointDeposit As Integer, PointUse As Integer,
            Optional RePrintTF As Boolean = False)

        intMemberKey = MemberKey

        arList = arr

        strPayDate = PayDate.ToString
        strPayMethod = PayMethod
        strPayUserName = PayUserName
        intPointDeposit = PointDeposit
        intPointUse = PointUse

        blnRePrintTF = RePrintTF

        Call initPrint()

        Call sbUpdateInfo_PrintConfig()
        Call sbUpdateInfo_Company()
        Call sbUpdateInfo_Member()
    End Sub

    ''' <summary>
    ''' ListView constructor. Only the tags, converted by RcCode.fnCtype, are kept in the private
    ''' lvList, and the caller's ListView items themselves are not stored.
    ''' </summary>
    Sub New(MemberKey As Integer, lv As ListView, PayDate As Date, PayMethod As String, PayUserName As String, PointDeposit As Integer, PointUse As Integer,
            Optional RePrintTF As Boolean = False)

        intMemberKey = MemberKey

        For Each item As ListViewItem In lv.Items
            Dim lvItem As ListViewItem = lvList.Items.Add("")
            lvItem.Tag = RiverControl.RcCode.fnCtype(item.Tag)
        Next

        strPayDate = PayDate.ToString
        strPayMethod = PayMethod
        strPayUserName = PayUserName
        intPointDeposit = PointDeposit
        intPointUse = PointUse

        blnRePrintTF = RePrintTF

        Call initPrint()

        Call sbUpdateInfo_PrintConfig()
        Call sbUpdateInfo_Company()
        Call sbUpdateInfo_Member()
    End Sub

    ''' <summary>
    ''' Creates the three bold fonts scaled by sngFontRate (18, 11 and 9 point at rate 1). It tries
    ''' the first family and falls back to the second if construction throws, then builds the pens
    ''' and sets alignment on the StringFormat fields. Those formats and the brush come from field
    ''' initializers, which VB runs before any constructor body, so they exist here even though they
    ''' are declared at the end of the class.
    ''' </summary>
    Private Sub initPrint(Optional sngFontRate As Single = 1)
        Try
            Try
                fnt_Title = New Font("돋움", 18 * sngFontRate, FontStyle.Bold, GraphicsUnit.Point)
                fnt_Header = New Font("돋움", 11 * sngFontRate, FontStyle.Bold, GraphicsUnit.Point)
                fnt_Contents = New Font("돋움", 9 * sngFontRate, FontStyle.Bold, GraphicsUnit.Point)
            Catch ex As Exception
                Try
                    fnt_Title = New Font("돋움체", 18 * sngFontRate, FontStyle.Bold, GraphicsUnit.Point)
                    fnt_Header = New Font("돋움체", 11 * sngFontRate, FontStyle.Bold, GraphicsUnit.Point)
                    fnt_Contents = New Font("돋움체", 9 * sngFontRate, FontStyle.Bold, GraphicsUnit.Point)
                Catch ex2 As Exception
                    Call FUNC_COMMON.fnErrorReport("PrintReceipt:sbUpdateInfo_Company", ex)
                End Try
            End Try

            ' Pen widths are interpreted in the page unit of the Graphics that draws with them.
            pen_Header = New Pen(Color.Black, 0.4)
            pen_Header.DashStyle = Drawing2D.DashStyle.Solid

            pen_Line = New Pen(Color.Black, 0.1)
            pen_Line.DashStyle = Drawing2D.DashStyle.Solid

            pen_Dot = New Pen(Color.Black, 0.1)
            pen_Dot.DashStyle = Drawing2D.DashStyle.Dot

            ' strNear and strFar center text vertically on the given y, so a row drawn at
            ' intYLocation straddles that coordinate. strFar also right-aligns, which makes x the
            ' right edge. strCenter centers horizontally in a rectangle anchored at its top, and
            ' strAlign anchors top-left.
            strAlign.Alignment = StringAlignment.Near
            strAlign.LineAlignment = StringAlignment.Near

            strNear.Alignment = StringAlignment.Near
            strNear.LineAlignment = StringAlignment.Center

            strCenter.Alignment = StringAlignment.Center
            strCenter.LineAlignment = StringAlignment.Near

            strFar.Alignment = StringAlignment.Far
            strFar.LineAlignment = StringAlignment.Center

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("PrintReceipt:sbUpdateInfo_Company", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the logged-in user's print settings. With several rows each is processed in turn, so
    ''' later rows overwrite earlier values. The exception is strPrinter: once matched, it is
    ''' replaced only by another exact match.
    ''' </summary>
    Private Sub sbUpdateInfo_PrintConfig()
        Try
            Dim dtLp As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRINT_SELECT",
                     New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dtLp.Rows.Count > 0 Then
                For Each drRow As DataRow In dtLp.Rows
                    ' Looks for an installed printer whose name equals the configured one exactly,
                    ' using case-sensitive String.Equals. An unmatched name leaves strPrinter as
                    ' it was.
                    For Each sPrinterName As String In Printing.PrinterSettings.InstalledPrinters
                        If sPrinterName.Length > 0 Then
                            If sPrinterName.Equals(drRow("ReceiptPrinter").ToString) Then
                                strPrinter = drRow("ReceiptPrinter").ToString
                            End If
                        End If
                    Next

                    ' Fallback: a new PrintDocument starts on the system default printer, so that
                    ' printer's name is used when nothing matched.
                    If strPrinter.Length = 0 Then
                        Dim pd As New PrintDocument
                        If pd.PrinterSettings.IsDefaultPrinter Then
                            strPrinter = pd.PrinterSettings.PrinterName
                        End If
                    End If

                    strPrintTitle = drRow("ReceiptTitle").ToString
                    ' An empty configured title falls back to the fixed default title.
                    If strPrintTitle.Length = 0 Then strPrintTitle = "영수증"
                    strPrintMent = drRow("ReceiptMent").ToString
                    ' These assignments rely on implicit conversion of the column values. A DBNull
                    ' or non-convertible value throws, and the Catch leaves this setting and every
                    ' later one at its previous value.
                    blnReceiptDetailListTF = drRow("ReceiptDetailListTF")
                    blnReceiptViewTaxTF = drRow("ReceiptViewTaxTF")
                    blnReceiptViewMemberTF = drRow("ReceiptViewMemberTF")
                    blnReceiptViewPayServiceTF = drRow("ReceiptViewPayServiceTF")
                    blnReceiptViewPointTF = drRow("ReceiptViewPointTF")

                    blnReceiptAutoCouponTF = drRow("ReceiptAutoCouponTF")
                    intReceiptCouponCase = drRow("ReceiptCouponCase")
                    intReceiptCouponCaseValue = drRow("ReceiptCouponCaseValue")
                    ' A positive rate loads the rate and its cap; otherwise only the fixed amount
                    ' is loaded. On a single load the other field keeps its initial zero, which
                    ' the caption choice in pd_PrintPage depends on.
                    If drRow("CouponSaleRate") > 0 Then
                        intCouponSaleRate = drRow("CouponSaleRate")
                        intCouponMaxSalePrice = drRow("CouponMaxSalePrice")
                    Else
                        intCouponSalePrice = drRow("CouponSalePrice")
                    End If
                    intCouponMinPayPrice = drRow("CouponMinPayPrice")
                    intCouponLimitDate = drRow("CouponLimitDate")
                Next
            Else
                ' No settings row: a fixed title and closing message, the pay-service section
                ' hidden and automatic coupons off. The printer stays empty, so the PrintDocument
                ' default is used.
                strPrintTitle = "영수증"
                strPrintMent = "* 감사합니다 *"

                blnReceiptViewTaxTF = True
                blnReceiptViewMemberTF = True
                blnReceiptViewPayServiceTF = False
                blnReceiptViewPointTF = True

                blnReceiptAutoCouponTF = False
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("PrintReceipt:sbUpdateInfo_PrintConfig", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the business details for the header. With several rows the last one wins. With none
    ''' the fields stay empty, but their header rows still print with blank values.
    ''' </summary>
    Private Sub sbUpdateInfo_Company()
        Try
            Dim dtLp As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT",
                                                               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dtLp.Rows.Count > 0 Then
                For Each drRow As DataRow In dtLp.Rows
                    strCompanyTitle = drRow("CompanyTitle").ToString                '지점명(사업장명)
                    strOwnerName = drRow("OwnerName").ToString                      '대표자명
                    strBusinessNum = drRow("BusinessNum").ToString                  '사업자번호
                    strCompanyAddr = drRow("CompanyAddress").ToString               '지점주소
                    strCompanyType = drRow("BusinessType").ToString                 '업태명
                    strCompanyItem = drRow("BusinessItem").ToString                 '업종명
                    strCompanyTel = drRow("UserTel").ToString                       '대표전화
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("PrintReceipt:sbUpdateInfo_Company", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the member's number, name, mobile and point balance, then the member's service rows.
    ''' Only the last returned row of each query is kept, so the membership shown is whichever row
    ''' the second procedure returns last. It runs for every instance, including a member key of 0.
    ''' </summary>
    Private Sub sbUpdateInfo_Member()
        Try
            Dim dtLp As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", {
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", intMemberKey)})

            If dtLp.Rows.Count > 0 Then
                For Each drRow As DataRow In dtLp.Rows
                    strMemberNo = drRow("MemberNo").ToString
                    strMemberName = drRow("MemberName").ToString
                    strMemberMobile = drRow("Mobile1").ToString
                    ' The balance is printed exactly as read; the point section does not add
                    ' intPointDeposit to it or subtract intPointUse.
                    intMemberPoint = drRow("MemberPoint")
                Next
            End If

            dtLp = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SERVICE", {
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                        New SqlClient.SqlParameter("@AllServiceViewTF", True)})

            If dtLp.Rows.Count > 0 Then
                For Each drRow As DataRow In dtLp.Rows
                    strProductName = drRow("ProductName").ToString
                    ' Selects the remaining-quantity line in pd_PrintPage: 2 prints a count, 3
                    ' prints a time, and any other value prints neither.
                    intProductType = drRow("ProductType")
                    intRemainCount = drRow("RemainCount")
                    intRemainTime = drRow("RemainTime")
                    blnLimitMinuteTF = drRow("LimitMinuteTF")
                    strStartDate = RiverControl.RcUserLib.fnFormatDate(drRow("StartDate"))
                    strLimitDate = RiverControl.RcUserLib.fnFormatDate(drRow("LimitDate"))
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("PrintReceipt:sbUpdateInfo_Member", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Prints synchronously. PrintDocument.Print raises PrintPage, which runs pd_PrintPage once
    ''' because the handler sets HasMorePages to False. The receipt title becomes the print job
    ''' name.
    ''' </summary>
    Public Sub sbPrintDocument()

        Try
            Dim pd As New PrintDocument

            AddHandler pd.PrintPage, New PrintPageEventHandler(AddressOf pd_PrintPage)
            pd.DefaultPageSettings.Landscape = False
            ' Only a printer found by sbUpdateInfo_PrintConfig is applied; otherwise the
            ' PrintDocument keeps its default printer.
            If strPrinter.Length > 0 Then pd.DefaultPageSettings.PrinterSettings.PrinterName = strPrinter
            pd.DocumentName = strPrintTitle

            pd.Print()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("PrintReceipt:sbPrintDocument", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the whole receipt on one page, top to bottom, advancing intYLocation after each row;
    ''' each section decides whether it prints and how much height it uses. It also computes the
    ''' totals into the shared sum fields and may insert a coupon into the database, so drawing the
    ''' page has effects beyond printing.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Try

            ' All coordinates below are millimetres. The receipt is 72 mm wide and each text line
            ' advances 4 mm. The fonts are made again at the page's font rate.
            Call initPrint(FUNC_COMMON.fnPageMillimeter(ev.Graphics))

            ' Text drawn right-aligned at x = intWidth ends at the right edge. The unit-price and
            ' quantity columns right-align at 45 and 55.
            Dim intWidth As Integer = 72
            Dim intLeft As Integer = 0
            Dim intYLocation As Integer = 0

            Dim strCustomerTEMP As String = ""

            Dim rectF As RectangleF

            ' Full-width title box 10 high, matching the 10 added to intYLocation after the title.
            rectF = New RectangleF(0, 0, intWidth, 10)

            '영수증 타이틀 및 헤더 출력
            Select Case strCode.ToUpper
                ' The Select upper-cases the code, so a lower-case code still selects its title.
                Case "A1"
                    ev.Graphics.DrawString("신용승인", fnt_Title, colBlack, rectF, strCenter)
                Case "B1"
                    ev.Graphics.DrawString("신용취소", fnt_Title, colBlack, rectF, strCenter)
                Case "C1"
                    ' A code of C1 or D1 prints a title only when intConsumer is 0 or 1. Any other
                    ' value leaves the title area blank but still reserves its 10 units.
                    If intConsumer = 0 Then
                        ev.Graphics.DrawString("현금승인(소득공제)", fnt_Title, colBlack, rectF, strCenter)
                    ElseIf intConsumer = 1 Then
                        ev.Graphics.DrawString("현금승인(지출증빙)", fnt_Title, colBlack, rectF, strCenter)
                    End If
                Case "D1"
                    If intConsumer = 0 Then
                        ev.Graphics.DrawString("현금취소(소득공제)", fnt_Title, colBlack, rectF, strCenter)
                    ElseIf intConsumer = 1 Then
                        ev.Graphics.DrawString("현금취소(지출증빙)", fnt_Title, colBlack, rectF, strCenter)
                    End If
                Case "X1", "Y1"
                    ev.Graphics.DrawString("영수증", fnt_Title, colBlack, rectF, strCenter)
                ' An empty or unrecognised code uses the title from the print settings.
                Case Else
                    ev.Graphics.DrawString(strPrintTitle, fnt_Title, colBlack, rectF, strCenter)
            End Select

            intYLocation += 10

            ' Header rows pair left-aligned text at x = 0 with right-aligned text ending at x = 72
            ' on the same y.
            ev.Graphics.DrawString(strCompanyTitle, fnt_Header, colBlack, intLeft, intYLocation, strNear)          '지점명(사업장명)
            ev.Graphics.DrawString("(" + strOwnerName + ")", fnt_Contents, colBlack, intWidth, intYLocation, strFar)  '대표자명

            intYLocation += 4

            ev.Graphics.DrawString(strCompanyAddr, fnt_Contents, colBlack, intLeft, intYLocation, strNear)            '지점주소

            intYLocation += 4

            ev.Graphics.DrawString("사업자: " + strBusinessNum, fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '사업자번호
            ev.Graphics.DrawString("전화: " + RiverControl.RcUserLib.fnFormatPhoneNumber(strCompanyTel), fnt_Contents, colBlack, intWidth, intYLocation, strFar)  '대표전화번호

            intYLocation += 4

            ev.Graphics.DrawString("거래: " + strPayDate, fnt_Contents, colBlack, intLeft, intYLocation, strNear)            '거래일시
            ev.Graphics.DrawString(strPayUserName, fnt_Contents, colBlack, intWidth, intYLocation, strFar)           '관리자

            intYLocation += 4

            ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)

            intYLocation += 4

            ' Working values for item rows and tax. intPriceTaxTEMP is the tax part of the
            ' tax-included totals, and intPriceTaxFreeTEMP is the total kept out of the tax split.
            ' Both are Long, so each one-eleventh division is rounded to a whole number when it is
            ' stored.
            Dim intPriceTEMP As Long = 0
            Dim intPriceSaleTEMP As Long = 0
            Dim intPricePayTEMP As Long = 0
            Dim intPriceUnPayTEMP As Long = 0
            Dim intPriceUnDeLiverTEMP As Long = 0
            Dim intPriceTaxTEMP As Long = 0
            Dim intPriceTaxFreeTEMP As Long = 0

            '****************************
            '상품 정보 출력
            '****************************
            If strServiceProductTitle.Length > 0 Or arList.Count > 0 Or lvList.Items.Count > 0 Then
                ' Column headers print only when the detailed list is enabled. The totals below
                ' are computed either way.
                If blnReceiptDetailListTF Then
                    ev.Graphics.DrawString("상품명", fnt_Contents, colBlack, intLeft, intYLocation, strNear)                  '상품명
                    ev.Graphics.DrawString("단가", fnt_Contents, colBlack, intLeft + 45, intYLocation, strFar)             '단가
                    ev.Graphics.DrawString("수량", fnt_Contents, colBlack, intLeft + 55, intYLocation, strFar)             '수량
                    ev.Graphics.DrawString("금액", fnt_Contents, colBlack, intWidth, intYLocation, strFar)

                    intYLocation += 4

                    ev.Graphics.DrawLine(pen_Dot, intLeft, intYLocation, intWidth, intYLocation)      ' 구분선

                    intYLocation += 4
                End If

                ' The three item sources are exclusive in this order: a service title first, then
                ' the ArrayList, then the ListView. Only the first non-empty source is printed and
                ' totalled.
                If strServiceProductTitle.Length > 0 Then
                    intSalePriceSum += intServiceSalePrice
                    intUnPayPriceSum += intServiceUnPayPrice
                    ' The net paid amount is the paid price minus discount and unpaid. Example:
                    ' PayPrice 33000, SalePrice 3000 and UnPayPrice 0 add 3000 to the discount sum
                    ' and 30000 to the paid sum.
                    intPayPriceSum += (intServicePayPrice - intServiceSalePrice - intServiceUnPayPrice)

                    If blnReceiptDetailListTF Then
                        ' With an option name, the product name is drawn as two lines centered on
                        ' this y. The row therefore moves down 2 first and advances 6 instead of
                        ' 4, so it stays clear of the row above.
                        If strServiceOptionName.Length > 0 Then intYLocation += 2

                        ' The unit-price column shows paid plus unpaid, and the amount column
                        ' shows the paid price rather than the net figure added to the total.
                        ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intServicePayPrice + intServiceUnPayPrice), fnt_Contents, colBlack, intLeft + 45, intYLocation, strFar)             '단가
                        ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intServicePayPrice), fnt_Contents, colBlack, intWidth, intYLocation, strFar)             '결제금액

                        If strServiceOptionName.Length > 0 Then
                            ev.Graphics.DrawString(strServiceProductTitle + vbNewLine + " -" + strServiceOptionName, fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '상품명
                            intYLocation += 6
                        Else
                            ev.Graphics.DrawString(strServiceProductTitle, fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '상품명
                            intYLocation += 4
                        End If

                        ' A discount adds its own right-aligned row beneath the item.
                        If intServiceSalePrice > 0 Then
                            ev.Graphics.DrawString("(할인 -" + RiverControl.RcUserLib.fnFormatComma(intServiceSalePrice) + ")", fnt_Contents, colBlack, intWidth, intYLocation, strFar)  '할인금액
                            intYLocation += 4
                        End If
                    End If

                    ' When blnServiceTaxFreeTF is True, the total is treated as tax-included and
                    ' one eleventh is tax: 30000 / 11 = 2727.27, stored as 2727. When it is False,
                    ' the whole total goes to the tax-free amount and no tax is computed.
                    If blnServiceTaxFreeTF Then
                        intPriceTaxTEMP = (intPayPriceSum / 11)
                    Else
                        intPriceTaxFreeTEMP = intPayPriceSum
                    End If
                ElseIf arList.Count > 0 Then
                    ' Each element is converted to RcCode as the loop reaches it. An element that
                    ' cannot convert throws, and the outer Catch ends the page at that point.
                    Dim fnCode As RiverControl.RcCode

                    For Each fnCode In arList
                        If blnReceiptDetailListTF Then
                            ' Columns come from fnCode(4) as unit price and fnCode(3) as quantity,
                            ' and the amount column is their product. These values are drawn
                            ' before the name at the same y.
                            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(fnCode.fnCode(4)), fnt_Contents, colBlack, intLeft + 45, intYLocation, strFar)             '단가
                            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(fnCode.fnCode(3)), fnt_Contents, colBlack, intLeft + 55, intYLocation, strFar)             '수량
                            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(fnCode.fnCode(4) * fnCode.fnCode(3)), fnt_Contents, colBlack, intWidth, intYLocation, strFar)              '금액
                        End If

                        intSalePriceSum += fnCode.fnCode(5)
                        intUnPayPriceSum += fnCode.fnCode(6)
                        ' The item's net is price times quantity, minus the discount fnCode(5) and
                        ' the unpaid fnCode(6). Example: 5000 × 2 − 1000 − 0 = 9000, which adds
                        ' 9000 / 11 ≈ 818.18 to the tax total when the item is taxable.
                        intPriceUnDeLiverTEMP = fnCode.fnCode(4) * fnCode.fnCode(3) - fnCode.fnCode(5) - fnCode.fnCode(6)
                        intPayPriceSum += intPriceUnDeLiverTEMP

                        ' Without a DataRow in fnCode(0), the item counts as taxable. With one,
                        ' its TaxFreeTF column decides: True adds one eleventh to tax, and False
                        ' adds the full net to the tax-free amount.
                        If fnCode.fnCode(0) Is Nothing Then
                            intPriceTaxTEMP += intPriceUnDeLiverTEMP / 11
                        Else
                            Dim drRow As DataRow = fnCode.fnCode(0)

                            If drRow("TaxFreeTF") Then
                                intPriceTaxTEMP += intPriceUnDeLiverTEMP / 11
                            Else
                                intPriceTaxFreeTEMP += intPriceUnDeLiverTEMP
                            End If
                        End If

                        If blnReceiptDetailListTF Then
                            ' This branch does not move the row down 2 before a two-line name, so
                            ' both lines are centered on the row's own y.
                            If fnCode.fnCode(2).Length > 0 Then
                                ev.Graphics.DrawString(fnCode.fnCode(1) + vbNewLine + " -" + fnCode.fnCode(2), fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '상품명
                                intYLocation += 6
                            Else
                                ev.Graphics.DrawString(fnCode.fnCode(1), fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '상품명
                                intYLocation += 4
                            End If

                            If fnCode.fnCode(5) > 0 Then
                                ev.Graphics.DrawString("(할인 -" + RiverControl.RcUserLib.fnFormatComma(fnCode.fnCode(5)) + ")", fnt_Contents, colBlack, intWidth, intYLocation, strFar)  '할인금액
                                intYLocation += 4
                            End If
                        End If
                    Next
                ElseIf lvList.Items.Count > 0 Then
                    Dim fnCode As RiverControl.RcCode

                    ' Each stored tag is converted back with fnCtype. The copied items carry no
                    ' text, so the name comes from fnText.
                    For Each item As ListViewItem In lvList.Items
                        fnCode = RiverControl.RcCode.fnCtype(item.Tag)

                        ' Index mapping for this source, taken from how each value is printed and
                        ' summed: fnCode(1) is the quantity and fnCode(2) the line amount.
                        ' fnCode(12) is the discount that is summed and printed, fnCode(13) the
                        ' unpaid amount, fnCode(14) the taxable flag and fnCode(11) the option
                        ' name. Go by these indexes rather than the local variable names.
                        intPricePayTEMP = fnCode.fnCode(12)
                        intPriceSaleTEMP = fnCode.fnCode(13)
                        ' Unit price is (amount + unpaid) / quantity, for example (20000 + 0) / 2
                        ' = 10000, rounded when stored in the Long. A quantity of 0 makes the
                        ' division or its conversion throw, and the outer Catch ends the page.
                        intPriceTEMP = (fnCode.fnCode(2) + intPriceSaleTEMP) / fnCode.fnCode(1)
                        intPriceUnPayTEMP = fnCode.fnCode(2)

                        intSalePriceSum += intPricePayTEMP
                        intUnPayPriceSum += intPriceSaleTEMP
                        ' Net = amount − discount − unpaid. For example, 20000 − 2000 − 0 = 18000
                        ' goes to the paid total.
                        intPriceUnDeLiverTEMP = intPriceUnPayTEMP - intPricePayTEMP - intPriceSaleTEMP
                        intPayPriceSum += intPriceUnDeLiverTEMP

                        ' If fnCode(14) is True, one eleventh of the net goes into tax; if False,
                        ' the whole net goes into the tax-free amount.
                        If fnCode.fnCode(14) Then
                            intPriceTaxTEMP += intPriceUnDeLiverTEMP / 11
                        Else
                            intPriceTaxFreeTEMP += intPriceUnDeLiverTEMP
                        End If

                        If blnReceiptDetailListTF Then
                            ' The option name is read through ToString, so an empty value keeps
                            ' the single-line layout and the normal 4-unit step.
                            If fnCode.fnCode(11).ToString.Length > 0 Then
                                intYLocation += 2
                            End If

                            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPriceTEMP), fnt_Contents, colBlack, intLeft + 45, intYLocation, strFar)             '단가
                            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(fnCode.fnCode(1)), fnt_Contents, colBlack, intLeft + 55, intYLocation, strFar)             '수량
                            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPriceUnPayTEMP), fnt_Contents, colBlack, intWidth, intYLocation, strFar)              '금액

                            If fnCode.fnCode(11).ToString.Length > 0 Then
                                ev.Graphics.DrawString(fnCode.fnText + vbNewLine + " -" + fnCode.fnCode(11).ToString, fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '상품명
                                intYLocation += 6
                            Else
                                ev.Graphics.DrawString(fnCode.fnText, fnt_Contents, colBlack, intLeft, intYLocation, strNear)          '상품명
                                intYLocation += 4
                            End If

                            If fnCode.fnCode(12) > 0 Then
                                ev.Graphics.DrawString("(할인 -" + RiverControl.RcUserLib.fnFormatComma(fnCode.fnCode(12)) + ")", fnt_Contents, colBlack, intWidth, intYLocation, strFar)  '할인금액
                                intYLocation += 4
                            End If
                        End If
                    Next
                End If

                ' Closing line under the detailed list, skipped together with the header when the
                ' list is disabled.
                If blnReceiptDetailListTF Then
                    ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)
                    intYLocation += 4
                End If
            Else
                ' With no item source, the totals come from the public properties. Example:
                ' intAmount 11000 and intAmountTaxFree 0 give a tax of 1000 and a supply value of
                ' 10000.
                intSalePriceSum = intPriceSale
                intUnPayPriceSum = intPriceUnPay
                intPayPriceSum = intAmount

                intPriceTaxTEMP = (intAmount - intAmountTaxFree) / 11
                intPriceTaxFreeTEMP = intAmountTaxFree

                ' Codes B1, D1 and Y1 negate the paid, tax and tax-free totals so they print as
                ' negatives, while the discount and unpaid sums keep their sign. This test
                ' compares strCode as given, without the upper-casing used for the title.
                If strCode = "B1" Or strCode = "D1" Or strCode = "Y1" Then
                    intPayPriceSum *= -1
                    intPriceTaxTEMP *= -1
                    intPriceTaxFreeTEMP *= -1
                End If
            End If

            ' Discount and unpaid rows print only for positive sums. The separator below follows
            ' whenever either sum is non-zero.
            If intSalePriceSum > 0 Then
                ev.Graphics.DrawString("할인", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intSalePriceSum), fnt_Contents, colBlack, intWidth, intYLocation, strFar)

                intYLocation += 4
            End If

            If intUnPayPriceSum > 0 Then
                ev.Graphics.DrawString("미납", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intUnPayPriceSum), fnt_Contents, colBlack, intWidth, intYLocation, strFar)

                intYLocation += 4
            End If

            If intSalePriceSum <> 0 Or intUnPayPriceSum <> 0 Then
                ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)
                intYLocation += 4
            End If

            ' Paid total in the header font. It is intPayPriceSum after all the item branches and
            ' sign changes above.
            ev.Graphics.DrawString("결제 금액:", fnt_Header, colBlack, intLeft, intYLocation, strNear)
            ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayPriceSum), fnt_Header, colBlack, intWidth, intYLocation, strFar)
            intYLocation += 4

            '결제수단이 있으면 결제수단을 출력
            '결제수단이 없을때에는 결제명세 내역이 출력됨
            If strPayMethod.Length > 0 Then
                ' When a method name is given, the full paid total is printed again against that
                ' method.
                ev.Graphics.DrawString(strPayMethod + ":", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayPriceSum), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4
            End If

            ' Breakdown by payment type. Each line appears only for a non-zero amount, negative
            ' amounts included.
            If intPayCash <> 0 Then
                ev.Graphics.DrawString("현금:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayCash), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4
            End If

            If intPayCredit <> 0 Then
                ev.Graphics.DrawString("카드:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayCredit), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4
            End If

            If intPayBanking <> 0 Then
                ev.Graphics.DrawString("뱅킹:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayBanking), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4
            End If

            If intPayEtc <> 0 Then
                ev.Graphics.DrawString("기타:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayEtc), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4
            End If

            ' Points used are listed with the payments here and may appear again in the member
            ' point section.
            If intPointUse <> 0 Then
                ev.Graphics.DrawString("포인트:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPointUse), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4
            End If

            ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)
            intYLocation += 4

            ' Tax block. The supply value is total minus tax, so it includes the tax-free amount.
            ' Example: a total of 15000 with 11000 taxable and 4000 tax-free gives tax 1000,
            ' supply 14000 and tax-free 4000.
            If blnReceiptViewTaxTF Then
                ev.Graphics.DrawString("공급가액:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPayPriceSum - intPriceTaxTEMP), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4

                ev.Graphics.DrawString("면세금액:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPriceTaxFreeTEMP), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4

                ev.Graphics.DrawString("부가세액:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPriceTaxTEMP), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                intYLocation += 4

                ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)
                intYLocation += 4
            End If

            ' Approval block, printed for any non-empty code. Card type and installment lines
            ' appear only for A1 and B1, and each later line only when its result string is
            ' non-empty.
            If strCode.Length > 0 Then
                If strCode = "A1" Or strCode = "B1" Then
                    ev.Graphics.DrawString("카드종류:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    ev.Graphics.DrawString(strResultCreditComFull, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                    intYLocation += 4

                    ev.Graphics.DrawString("할부개월:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    strCustomerTEMP = "일시불"
                    ' Installment values of 0 or 1 both print as a single payment; 2 or more print
                    ' the month count.
                    If intInstallment > 1 Then
                        strCustomerTEMP = intInstallment.ToString + "개월 할부"
                    End If
                    ev.Graphics.DrawString(strCustomerTEMP, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                    intYLocation += 4
                End If

                If strResultCreditNum.Length > 0 Then
                    ev.Graphics.DrawString("카드번호:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    ev.Graphics.DrawString(strResultCreditNum, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                    intYLocation += 4
                End If

                If strResultAuthDateFull.Length > 0 Then
                    strCustomerTEMP = strResultAuthDateFull

                    ' A 12-character value is read as YYMMDDhhmmss and printed as 20YY-MM-DD
                    ' hh:mm:ss. Any other length prints unchanged.
                    If strResultAuthDateFull.Length = 12 Then
                        strCustomerTEMP = "20" + strCustomerTEMP.Substring(0, 2) + "-" + strCustomerTEMP.Substring(2, 2) + "-" + strCustomerTEMP.Substring(4, 2) + " " +
                                          strCustomerTEMP.Substring(6, 2) + ":" + strCustomerTEMP.Substring(8, 2) + ":" + strCustomerTEMP.Substring(10, 2)
                    End If

                    ev.Graphics.DrawString("거래일시:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    ev.Graphics.DrawString(strCustomerTEMP, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                    intYLocation += 4
                End If

                If strResultAuthNum.Length > 0 Then
                    ev.Graphics.DrawString("승인번호:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    ev.Graphics.DrawString(strResultAuthNum, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                    intYLocation += 4
                End If

                If strResultVanTR.Length > 0 Then
                    ev.Graphics.DrawString("거래번호:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    ev.Graphics.DrawString(strResultVanTR, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                    intYLocation += 4
                End If

                ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)
                intYLocation += 4
            End If

            '회원정보 출력
            If blnReceiptViewMemberTF Then
                ' Member details need a positive member key. The separator at the end of this
                ' block still prints for non-members whenever the member view is enabled.
                If intMemberKey > 0 Then
                    ev.Graphics.DrawString("[회원 정보]", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                    intYLocation += 4

                    ' Each member field prints only when non-empty, labelled with the configurable
                    ' names from VARS_CUSTOMNAME.
                    If strMemberNo.Length > 0 Then
                        ev.Graphics.DrawString(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO + ":", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                        ev.Graphics.DrawString(strMemberNo, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                        intYLocation += 4
                    End If

                    If strMemberName.Length > 0 Then
                        ev.Graphics.DrawString(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME + ":", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                        ev.Graphics.DrawString(strMemberName, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                        intYLocation += 4
                    End If

                    If strMemberMobile.Length > 0 Then
                        ev.Graphics.DrawString(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 + ":", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                        ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatPhoneNumber(strMemberMobile, 1), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                        intYLocation += 4
                    End If

                    If blnReceiptViewPayServiceTF Then
                        ' The membership section uses the last service row loaded by
                        ' sbUpdateInfo_Member. It is skipped when that load gave no product name.
                        If strProductName.Length > 0 Then
                            intYLocation += 2

                            ev.Graphics.DrawString("[회원권 정보]", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                            intYLocation += 4

                            ev.Graphics.DrawString("회원권:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                            ev.Graphics.DrawString(strProductName, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                            intYLocation += 4

                            ev.Graphics.DrawString("이용기간:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                            ev.Graphics.DrawString(String.Format("{0} ~ {1}", strStartDate, strLimitDate), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                            intYLocation += 4

                            ' Type 2 shows a remaining count. Type 3 shows a remaining time in
                            ' minutes or in hours, depending on blnLimitMinuteTF, with the number
                            ' printed unchanged.
                            If intProductType = 2 Then
                                ev.Graphics.DrawString("남은쿠폰:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                                ev.Graphics.DrawString(String.Format("{0}회", intRemainCount), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                intYLocation += 4
                            ElseIf intProductType = 3 Then
                                ev.Graphics.DrawString("남은시간:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                                If blnLimitMinuteTF Then
                                    ev.Graphics.DrawString(String.Format("{0}분", intRemainTime), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                Else
                                    ev.Graphics.DrawString(String.Format("{0}시간", intRemainTime), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                End If
                                intYLocation += 4
                            End If
                        End If
                    End If

                    '포인트 정보 출력
                    If (blnReceiptViewPointTF AndAlso intMemberPoint > 0) Or intPointDeposit > 0 Or intPointUse > 0 Then
                        ' The point section opens when the balance view is on and the balance is
                        ' positive, or whenever points were earned or used, even with the point
                        ' view off.
                        intYLocation += 2

                        ev.Graphics.DrawString("[포인트 정보]", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                        intYLocation += 4

                        ' Reprints omit the earned and used lines but still show the balance,
                        ' which is the value loaded at construction.
                        If Not blnRePrintTF Then
                            If intPointDeposit > 0 Then
                                ev.Graphics.DrawString("적립:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPointDeposit), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                intYLocation += 4
                            End If

                            If intPointUse > 0 Then
                                ev.Graphics.DrawString("사용:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                                ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intPointUse), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                intYLocation += 4
                            End If
                        End If

                        ev.Graphics.DrawString("잔액:", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                        ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intMemberPoint), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                        intYLocation += 4
                    End If
                End If

                ' Separator drawn whenever the member view is on, including when no member section
                ' was printed above it.
                ev.Graphics.DrawLine(pen_Line, intLeft, intYLocation, intWidth, intYLocation)
                intYLocation += 4
            End If

            '쿠폰 자동발행 설정값 확인 및 쿠폰발행
            If blnReceiptAutoCouponTF And blnRePrintTF = False Then
                ' Automatic coupons need the setting on, a first print rather than a reprint, and
                ' a member key above 0.
                If intMemberKey > 0 Then
                    Dim blnCreateCoupon As Boolean = False
                    Dim dateLimit As Date = DateAndTime.Now

                    ' Case 0 issues by random chance, case 1 requires the paid total to reach the
                    ' configured amount, and case 2 always issues; any other value issues nothing.
                    ' With case 1 and a value of 50000, a total of 50000 issues a coupon and 49999
                    ' does not.
                    Select Case intReceiptCouponCase
                        Case 0          ' 확률
                            Dim random As Random = New Random

                            ' A coupon is issued when a random 0–99 is below the setting, so the
                            ' chance is setting%. A setting of 30 gives a 30% chance, 0 never
                            ' issues and 100 always does.
                            If random.Next(100) < intReceiptCouponCaseValue Then
                                blnCreateCoupon = True
                            End If

                        Case 1          ' 정결제
                            If intPayPriceSum >= intReceiptCouponCaseValue Then
                                blnCreateCoupon = True
                            End If

                        Case 2          ' 100% 발행
                            blnCreateCoupon = True

                    End Select

                    If blnCreateCoupon Then
                        '유효기간 계산
                        Select Case intCouponLimitDate
                            Case 0
                                dateLimit = DateAndTime.Now.AddDays(7)

                            Case 1
                                dateLimit = DateAndTime.Now.AddDays(14)

                            Case 2
                                dateLimit = DateAndTime.Now.AddMonths(1)

                            Case 3
                                dateLimit = DateAndTime.Now.AddMonths(3)

                            Case 4
                                dateLimit = DateAndTime.Now.AddMonths(6)

                            Case Else
                                dateLimit = DateAndTime.Now.AddYears(1)

                        End Select

                        Try
                            ' Creates the coupon definition first, then uses its returned key to
                            ' register a 6-character random coupon number for the member. Both
                            ' inserts run while the page is drawn, so each run of this handler
                            ' that meets the conditions stores a new coupon.
                            Dim intCouponKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_COUPON_INSERT", {
                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@CouponKey", 0),
                    New SqlClient.SqlParameter("@CouponTitle", "영수증 쿠폰"),
                    New SqlClient.SqlParameter("@CouponDesc", ""),
                    New SqlClient.SqlParameter("@SaleRate", intCouponSaleRate),
                    New SqlClient.SqlParameter("@SalePrice", intCouponSalePrice),
                    New SqlClient.SqlParameter("@LimitDate", dateLimit),
                    New SqlClient.SqlParameter("@MinPayPrice", intCouponMinPayPrice),
                    New SqlClient.SqlParameter("@MaxSalePrice", intCouponMaxSalePrice),
                    New SqlClient.SqlParameter("@EtcMemo", "자동 발행"),
                    New SqlClient.SqlParameter("@SmsMessage", "")})

                            Dim sCouponNumber As String = RiverControl.RcUserLib.fnGetRandomString(6, True)
                            Dim intCafeCouponKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_COUPON_NUMBER_INSERT", {
                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@CouponKey", intCouponKey),
                    New SqlClient.SqlParameter("@CouponNumber", sCouponNumber),
                    New SqlClient.SqlParameter("@MemberKey", intMemberKey)})

                            ' Only a positive key from the number insert logs the issue and prints
                            ' the coupon. Otherwise nothing is printed for it, even though the
                            ' definition insert has already run.
                            If intCafeCouponKey > 0 Then
                                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "쿠폰 발행 ", intMemberKey, 0, 0, 0, False)

                                ev.Graphics.DrawString("[쿠폰 정보]", fnt_Contents, colBlack, intLeft, intYLocation, strNear)
                                intYLocation += 4

                                rectF = New RectangleF(intLeft, intYLocation, intWidth, 6)

                                ' Caption follows the type loaded from settings: the rate if
                                ' positive, else the fixed amount. If both are 0, no caption
                                ' prints but its 8 units of height are still skipped.
                                If intCouponSaleRate > 0 Then
                                    ev.Graphics.DrawString(intCouponSaleRate & "% 할인 쿠폰", fnt_Header, colBlack, rectF, strCenter)
                                ElseIf intCouponSalePrice > 0 Then
                                    ev.Graphics.DrawString(RiverControl.RcUserLib.fnFormatComma(intCouponSalePrice) + "원 할인 쿠폰", fnt_Header, colBlack, rectF, strCenter)
                                End If

                                intYLocation += 8

                                ev.Graphics.DrawString("쿠폰번호:", fnt_Contents, colBlack, intLeft + 35, intYLocation, strNear)
                                ev.Graphics.DrawString(sCouponNumber, fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                intYLocation += 4

                                ev.Graphics.DrawString("유효기간:", fnt_Contents, colBlack, intLeft + 35, intYLocation, strNear)
                                ev.Graphics.DrawString("~" + dateLimit.ToString("yyyy-MM-dd"), fnt_Contents, colBlack, intWidth, intYLocation, strFar)
                                intYLocation += 4

                                rectF = New RectangleF(intLeft, intYLocation, intWidth, 8)
                                ev.Graphics.DrawString("*축하합니다. 이 쿠폰번호를 다음 구매시 제시하시면, 할인을 받으실 수 있습니다.", fnt_Contents, colBlack, rectF, strNear)
                                intYLocation += 8
                            End If

                        Catch ex As Exception
                            ' A failed insert or drawing step is reported here, and the receipt
                            ' continues with the closing message.
                            Call FUNC_COMMON.fnErrorReport("PrintReceipt:pd_PrintPage", ex, "쿠폰 발행")
                        End Try

                    End If
                End If
            End If

            ' Closing message from the settings, centered in a 20-unit box so it can wrap onto
            ' several lines.
            rectF = New RectangleF(0, intYLocation, intWidth, 20)
            ev.Graphics.DrawString(strPrintMent, fnt_Header, colBlack, rectF, strCenter)
            intYLocation += 20

            ' A lone dot 20 units lower extends the printed content below the message.
            rectF = New RectangleF(0, intYLocation, intWidth, 20)
            ev.Graphics.DrawString(".", fnt_Contents, colBlack, rectF, strCenter)
            intYLocation += 20

            ' Single page only; anything laid out past the printable height of the page does not
            ' appear.
            ev.HasMorePages = False

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("PrintReceipt:pd_PrintPage", ex)
        End Try
    End Sub

    '폰트 선언
    Dim fnt_Title As System.Drawing.Font
    ''' <summary>
    ''' Fonts and pens are assigned by initPrint, which pd_PrintPage calls again for each page
    ''' before drawing.
    ''' </summary>
    Dim fnt_Header As System.Drawing.Font
    Dim fnt_Contents As System.Drawing.Font
    Dim pen_Header As Pen
    Dim pen_Line As Pen
    Dim pen_Dot As Pen

    ''' <summary>
    ''' Brush and formats are created once per instance by these initializers. initPrint only
    ''' changes their alignment, so repeated calls reuse the same objects.
    ''' </summary>
    Dim colBlack As New SolidBrush(Color.Black)
    Dim strAlign As New StringFormat
    Dim strNear As New StringFormat
    Dim strCenter As New StringFormat
    Dim strFar As New StringFormat
End Class
