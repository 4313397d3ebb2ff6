' Drives a card and cash payment terminal through the native ksnetcomm.dll and prints receipts on
' its serial printer. A caller creates an instance with a window handle, then sets amounts, items
' (fnSetArrayList or fnSetListView) and the member key before calling fnKsNetReq. fnKsNetReq
' builds a fixed-width request telegram, sends it through ReqAppr, reads fixed byte offsets of the
' reply into the strResult fields and logs the exchange with CS_KSCAT_INSERT. fnKsNetPrint lays
' out the receipt from those same fields; fnInitRePrintInfo refills them from a stored row for a
' reprint, and fnKsNetPrintWithoutTran prints without any terminal request. Shop details, print
' switches and coupon rules load once in the constructor, and failures go to fnErrorReport or a
' message box instead of being thrown.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib

Public Class KsNetPrint
    #Region "KSNET API"
    ''' <summary>
    ''' Sends the length-prefixed request string to the terminal service at ip:port and fills
    ''' responseTelegram. The callers treat a positive return as a received reply, zero as the
    ''' service not running, and -10054 as a port that cannot be reached.
    ''' </summary>
    Private Declare Function ReqAppr Lib "ksnetcomm.dll" Alias "KSCATApproval" (
        ByVal responseTelegram As Byte(), ByRef ip As String, ByVal port As Integer, ByRef requestTelegram As String, ByVal RequestLen As Integer, ByVal options As Integer) As Integer

    ''' <summary>
    ''' Printer calls: CATSerialPort selects the COM port and speed, and CATAsyncOpen opens the
    ''' print session against the window handle, returning 0 on success. The CATAsyncPrint calls
    ''' write into that session until CATAsyncClose ends it.
    ''' </summary>
    Private Declare Function CATSerialPort Lib "ksnetcomm.dll" (ByVal portNum As Integer, ByVal baudRate As Integer) As Integer
    Private Declare Function CATAsyncOpen Lib "ksnetcomm.dll" (ByVal window As IntPtr) As Integer
    Private Declare Function CATAsyncClose Lib "ksnetcomm.dll" () As Integer
    Private Declare Function CATAsyncWrite Lib "ksnetcomm.dll" (ByVal telegram As Byte(), ByVal telegramLength As Integer) As Integer
    Private Declare Function CATAsyncPrintImage Lib "ksnetcomm.dll" (ByVal path As Byte(), ByVal xCnt As Integer, ByVal expandFlag As Integer) As Integer
    Private Declare Function CATAsyncPrintLineFeed Lib "ksnetcomm.dll" (ByVal feedCnt As Integer) As Integer
    Private Declare Function CATAsyncPrintPaperCut Lib "ksnetcomm.dll" () As Integer
    Private Declare Function CATAsyncPrintBarCode Lib "ksnetcomm.dll" (ByVal printNumber As Byte()) As Integer
    Private Declare Function CATAsyncPrintString Lib "ksnetcomm.dll" (ByVal printData As Byte(), ByVal nFlag As Integer) As Integer

    ''' <summary>
    ''' Window handle taken by the constructor and passed to CATAsyncOpen each time a receipt is
    ''' printed.
    ''' </summary>
    Private WinPtr As IntPtr
    ''' <summary>
    ''' Decodes reply buffers. The reply fields sit at fixed byte offsets, so each is cut from the
    ''' byte array before decoding rather than from a decoded string.
    ''' </summary>
    Private myEncode As Text.Encoding = Text.Encoding.GetEncoding("ks_c_5601-1987")

    ' KSNet Data
    Private strResStatus As String = ""
    ''' <summary>
    ''' strResStatus holds the one status byte at offset 40, which is "O" on success. strResResult
    ''' holds the four-byte result code at offset 41. Both are overwritten only when a reply
    ''' arrives.
    ''' </summary>
    Private strResResult As String = ""

    ''' <summary>
    ''' The public reply fields below are filled by fnKsNetReq or fnInitRePrintInfo and read by
    ''' fnKsNetPrint. fnKsNetReq clears the ones it fills before each request, so a failed request
    ''' leaves them empty.
    ''' </summary>
    Public Property strResultComNo As String = ""             ' 원거래사 업체번호
    Public Property strResultAuthDateFull As String = ""      ' 거래일시 (yyMMddHHmmss)
    Public Property strResultAuthDate As String = ""          ' 거래일자 (yyMMdd)
    Public Property strResultAuthNum As String = ""           ' 승인번호 (신용취소 시 원거래 승인번호)
    Public Property strResultVanTR As String = ""            ' 거래번호
    Public Property strResultCreditComFull As String = ""     ' 카드매입사 (다널리카드사명도 포함됨)
    Public Property strResultCreditCom As String = ""         ' 카드발급사 (카드사명)
    Public Property strResultCreditNum As String = ""         ' 카드번호

    ''' <summary>
    ''' On a failed reply these get the four-byte code at offset 41 and the 16-byte message at
    ''' offset 62. The code picks which message box fnKsNetReq shows.
    ''' </summary>
    Private strResultError As String = ""
    Private strResultErrorMsg As String = ""
    ''' <summary>
    ''' Key returned by CS_KSCAT_INSERT. A positive value means the exchange was logged, and it
    ''' forms the part of fnKsNetReq's result before the colon.
    ''' </summary>
    Private intKsCatKey As Integer = 0
    ''' <summary>
    ''' Receipt width in byte columns. getText and getCenter pad lines to it for sizes 1 and 5 and
    ''' to half of it for any other size. The item header row has layouts only for 42 and 48.
    ''' </summary>
    Private intMaxTextCnt As Integer = 42
    ''' <summary>
    ''' Indexes into RcCode.fnCode for items given to fnSetArrayList. The print loop reads the same
    ''' positions as literal numbers: 1 for the name, 3 for the count, 4 for the price and 5 for the
    ''' sale.
    ''' </summary>
    Private Const COLUMN_RCCODE As Integer = 0
    Private Const COLUMN_NAME As Integer = 1
    Private Const COLUMN_OPTION As Integer = 2
    Private Const COLUMN_COUNT As Integer = 3
    Private Const COLUMN_PRICE As Integer = 4
    Private Const COLUMN_SALE As Integer = 5
    Private Const COLUMN_UNCOLLECT As Integer = 6
    Private Const COLUMN_POINT As Integer = 7
    ''' <summary>
    ''' lvList holds only copies of the caller's item tags. arList is the caller's own list.
    ''' Printing uses arList when it has items and falls back to lvList otherwise.
    ''' </summary>
    Private lvList As New ListView
    Private arList As New ArrayList

    ''' <summary>
    ''' Set by fnInitRePrintInfo. When true, the customer copy omits the points-earned line and
    ''' issues no coupon.
    ''' </summary>
    Private blnRePrintTF As Boolean = False
    ''' <summary>
    ''' Coupon rules loaded by sbUpdateInfo_PrintConfig. intReceiptCouponCase chooses between a
    ''' random percentage (0), a minimum amount (1) and always (2). intReceiptCouponCaseValue is the
    ''' percentage or the amount for that rule.
    ''' </summary>
    Private blnReceiptAutoCouponTF As Boolean = False
    Private intReceiptCouponCase As Integer = 0
    Private intReceiptCouponCaseValue As Integer = 0
    Private intCouponSaleRate As Integer = 0
    Private intCouponSalePrice As Integer = 0
    ''' <summary>
    ''' Index from 0 to 5 that picks the coupon validity period, from 7 days up to 1 year. Any other
    ''' value makes the coupon expire at the moment of issue.
    ''' </summary>
    Private intCouponLimitDate As Integer = 0
    Private intCouponMinPayPrice As Integer = 0
    Private intCouponMaxSalePrice As Integer = 0

    ''' <summary>
    ''' Shop header lines and the two closing texts loaded by sbUpdateInfo_Company and printed on
    ''' each copy.
    ''' </summary>
    Private strKsComTitle As String = ""
    Private strKsComName As String = ""
    Private strKsComNum As String = ""
    Private strKsComTel As String = ""
    Private strKsComAddr As String = ""
    Private KsPrintRefundMent As String = ""
    Private KsPrintReceiptMent As String = ""

    ''' <summary>
    ''' blnKsPrintComTF decides whether the merchant copy prints. blnKsPrintPointTF and
    ''' blnKsPrintBarCodeTF enable the point and barcode sections of the customer copy, and
    ''' intKsPrintBarCodeType picks the barcode source: 1 is the card number, 2 is the mobile
    ''' number.
    ''' </summary>
    Private blnKsPrintComTF As Boolean = False
    Private blnKsPrintMemberTF As Boolean = False
    Private blnKsPrintPayServiceTF As Boolean = False
    Private blnKsPrintPointTF As Boolean = False
    Private blnKsPrintBarCodeTF As Boolean = False
    Private intKsPrintBarCodeType As Integer = 0
    ''' <summary>
    ''' Sent as the signature flag for amounts of 50000 or less. An empty value is replaced with
    ''' "X", and "X" also makes the merchant copy print the no-signature marker instead of the
    ''' signature image.
    ''' </summary>
    Private strKsSignType As String = "X"

    ''' <summary>
    ''' Filled by sbUpdateInfo_Member when fnSetMemberKey is assigned. A key of 0 keeps the point,
    ''' coupon and member-based sections off the receipt.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private strMemberNo As String = ""
    Private strMemberName As String = ""
    Private intMemberPoint As Integer = 0
    Private strMemberMobile As String = ""
    Private strCardNumber As String = ""

    ''' <summary>
    ''' Terminal ID, taken from settings by the constructor. It fills telegram bytes 10 to 19 and is
    ''' printed at the foot of each copy.
    ''' </summary>
    Public Property strKsPrintId As String = ""
    Public Property strProductTitle As String = ""
    Public Property strPayUserName As String = ""
    Public Property intPointDeposit As Integer = 0
    Public Property intPointUse As Integer = 0
    Public Property strCode As String = ""
    ''' <summary>
    ''' Values 0 and 1 both mean a single payment: the telegram gets "00" and the receipt gets the
    ''' single-payment label. Larger values are zero-padded to two digits, so 3 becomes "03".
    ''' </summary>
    Public Property intInstallment As Integer = 0
    ''' <summary>
    ''' Cash receipt kind, sent in the second byte of the deduction field. Values 0 and 1 choose
    ''' between the two cash titles on the receipt.
    ''' </summary>
    Public Property intConsumer As Integer = 0
    ''' <summary>
    ''' Full charge including VAT and the tax-free part. It is sent as 12 zero-padded digits and
    ''' also decides the signature flag.
    ''' </summary>
    Public Property intAmount As Long = 0
    Public Property intAmountTaxFree As Long = 0
    ''' <summary>
    ''' Running totals added by fnSetArrayList and fnSetListView, printed as the discount and unpaid
    ''' lines.
    ''' </summary>
    Public Property intPriceSale As Long = 0
    Public Property intPriceUnPay As Long = 0
    ''' <summary>
    ''' Telegram number from fnGetKsNetCount, zero-padded to 12 digits. It is logged and printed as
    ''' the slip number.
    ''' </summary>
    Private strCount As String = ""
    Public Property intVat As Long = 0
    ''' <summary>
    ''' Original approval number and date sent when cancelling. When both are empty, blank fields
    ''' are sent instead.
    ''' </summary>
    Public Property strAuthDate As String = ""
    Public Property strAuthNum As String = ""
    ''' <summary>
    ''' Passed to CS_KSCAT_UPDATE_CANCEL by fnKsNetCancel, together with the key given to that call.
    ''' </summary>
    Public Property intCancelKsCatKey As Integer = 0
    Public Property blnCancelPayRemoveTF As Boolean = False

    ''' <summary>
    ''' Loads the terminal ID from settings, then the coupon rules and the shop details from the
    ''' database. Any error is reported and leaves the defaults in place, so the object is still
    ''' created.
    ''' </summary>
    Public Sub New(ByVal win As IntPtr)
        Try
            WinPtr = win
            strKsPrintId = My.Settings.CONFIG_KSCAT_ID
            sbUpdateInfo_PrintConfig()
            sbUpdateInfo_Company()
        Catch ex As Exception
            fnErrorReport("KsNetPrint:New", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each item's tag into the private list and adds the tag's sale and unpaid amounts to
    ''' the running totals. The totals are added to what is already there, so a second call adds the
    ''' amounts again.
    ''' </summary>
    Public Sub fnSetListView(ByVal lv As ListView)
        If Not lv Is Nothing Then
            For Each item As ListViewItem In lv.Items
                ' Only the tag is kept, and the item text is left empty. Printing takes the name
                ' from the tag's fnText.
                lvList.Items.Add("").Tag = RcCode.fnCtype(item.Tag)
                ' A list view's tag holds the sale at 12 and the unpaid amount at 13.
                intPriceSale += RcCode.fnCtype(item.Tag).fnCode(12)
                intPriceUnPay += RcCode.fnCtype(item.Tag).fnCode(13)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Keeps a reference to the caller's list rather than a copy, and adds each entry's sale and
    ''' unpaid amounts to the running totals. Later changes to the list show up on the printed
    ''' receipt.
    ''' </summary>
    Public Sub fnSetArrayList(ByVal arr As ArrayList)
        arList = arr
        For Each rcData As RcCode In arList
            intPriceSale += rcData.fnCode(COLUMN_SALE)
            intPriceUnPay += rcData.fnCode(COLUMN_UNCOLLECT)
        Next
    End Sub

    ''' <summary>
    ''' Setting the key immediately looks up that member's name, number, points, mobile and card
    ''' number, so assign it before printing.
    ''' </summary>
    Public Property fnSetMemberKey() As Integer
        Get
            Return intMemberKey
        End Get
        Set(ByVal value As Integer)
            intMemberKey = value
            sbUpdateInfo_Member()
        End Set
    End Property

    Public ReadOnly Property fnGetKsPrintId() As String
        Get
            Return strKsPrintId
        End Get
    End Property

    ''' <summary>
    ''' Asks the terminal service for its printer port each time it is read. It is true when the
    ''' port number part of the "port:speed" reply is above zero. A failed query yields "0:0", which
    ''' makes it false.
    ''' </summary>
    Public ReadOnly Property fnGetPortOpenTF() As Boolean
        Get
            Dim arrPort As String() = fnGetKsCatPort.Split(":")
            If CInt(arrPort(0)) > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property


    ''' <summary>
    ''' Sends an approval or cancel request and returns "logKey:issuerName" on success, such as
    ''' "125:OK" when no issuer name came back. It returns an empty string on any failure, after
    ''' showing a message. blnCreditDiv picks card or cash, and blnReqDiv picks approval or
    ''' cancellation.
    ''' </summary>
    Public Function fnKsNetReq(ByVal blnCreditDiv As Boolean, ByVal blnReqDiv As Boolean) As String
        fnKsNetReq = ""

        Try
            ' The four combinations map to A1 (card approve), B1 (card cancel), C1 (cash approve)
            ' and D1 (cash cancel). fnKsNetPrint uses the same code to choose the receipt title.
            If blnCreditDiv Then
                If blnReqDiv Then
                    strCode = "A1" '' '"A1"신용승인(일반)
                Else
                    strCode = "B1" '' '"B1"신용취소(일반)
                End If
            Else
                If blnReqDiv Then
                    strCode = "C1" '' '"C1"현금승인(일반) '"C6"승인(복합) '"C9"승인(선불카드)
                Else
                    strCode = "D1" '' '"D1"현금취소(일반) '"D6"취소(복합) '"D9"취소(선불카드)
                End If
            End If

            Dim requestString As String = ""
            ' New Byte(4096) allocates 4097 bytes, because VB array bounds are inclusive. The
            ' parser reads offsets up to 351 from this buffer.
            Dim responseBuffer As Byte() = New Byte(4096) {}
            Dim resLength As Integer = 0
            '-----------------------------------------------------------------------------------
            '전문생성부
            '-----------------------------------------------------------------------------------
            Dim requestTelegram As String = String.Empty
            Dim strBlank As String = String.Empty
            ' STX, FS, ETX and CR frame the telegram: STX starts it, FS ends the header block, and
            ' ETX followed by CR closes it.
            Dim STX As String = Convert.ToChar(2).ToString
            Dim FS As String = Convert.ToChar(28).ToString
            Dim ETX As String = Convert.ToChar(3).ToString
            Dim CR As String = Convert.ToChar(13).ToString

            Dim IP As String = My.Settings.CONFIG_KSCAT_IP
            Dim PORT As Integer = My.Settings.CONFIG_KSCAT_PORT

            ' VAT is one eleventh of the taxable part. For example, 11000 total with 0 tax-free
            ' gives 1000. CInt rounds to the nearest even integer, so 11005 gives 1000.45, which
            ' becomes 1000.
            intVat = CInt((intAmount - intAmountTaxFree) / 11)
            ' A count of 57 becomes "000000000057".
            strCount = fnGetKsNetCount().ToString.PadLeft(12, "0")
            ' A count of 13 digits or more keeps only its last 12 digits, so the field width stays
            ' fixed.
            If strCount.Length > 12 Then strCount = Right(strCount, 12)

            requestString = ""

            ' 0 : STX 1byte
            requestString &= STX

            ' 1~4 : 업무구분코드 4byte (“CPAD”, “IC01”)
            If blnCreditDiv Then
                ' Card requests use the business code "IC01" and cash requests use "HK01". The
                ' "01" is appended on the next line.
                requestString &= "IC"
            Else
                requestString &= "HK"
            End If
            requestString &= "01"

            ' 5~8 : 메시지 타입 4byte (요청 “0200”, (IC01인 경우 “0420” 취소통보))
            If blnReqDiv Then
                ' Approvals are sent as "0200" and cancellations as "0420".
                requestString &= "0200"
            Else
                requestString &= "0420"
            End If

            ' 9 : 데이터 암호화 Flag 1byte ( ‘N’ : KSNET에서는 미사용)
            requestString &= "N"

            ' 10~19 : 단말기 ID 10 byte
            requestString &= strKsPrintId

            ' 20~23 : 응용프로그램 Version 4byte (응용프로그램에 할당)
            requestString &= "    "

            ' 24~35 : 전문번호 12Byte
            requestString &= strCount

            ' 36 : 식별자 1byte
            '      - ‘0’ : 가맹점
            '      - ‘6’ : Agent
            requestString &= " "

            ' 37~56 : 원거래 단말기 ID 20 byte
            requestString &= "                    "

            ' 57~76 : 원거래 승인번호 20Byte
            requestString &= "                    "

            ' 77 : 통신방법구분 1Byte
            requestString &= " "

            ' 78~93 : MPT단말기번호 16byte
            requestString &= "################"

            ' 94~109 : CAT번호 16byte
            requestString &= "################"

            ' 110~149 : 업체코드 40byte
            requestString &= "                                        "

            ' 150~184 : 예비 35byte
            requestString &= "                                     "

            ' 185 : FS 1byte
            requestString &= FS

            '186~187 : 할부개월수
            If blnCreditDiv Then
                ' Card requests put the installment count in the two-byte field.
                If intInstallment = 1 Then
                    requestString &= "00"
                Else
                    requestString &= intInstallment.ToString.PadLeft(2, "0")
                End If
            Else
                '186~187 : 소득공제구분
                If blnReqDiv Then
                    ' Cash requests put the approve/cancel digit and intConsumer in this field.
                    ' For example, intConsumer 1 gives "01" on approval and "11" on cancel.
                    requestString &= "0" & intConsumer
                Else
                    requestString &= "1" & intConsumer
                End If
            End If

            '188~199 : DATA금액 12Byte
            requestString &= intAmount.ToString.PadLeft(12, "0")

            ' Both branches send a zero service charge and the VAT. Cash requests also send the
            ' supply value, amount minus VAT, so 11000 with VAT 1000 gives "000000010000", before
            ' the tax-free amount.
            If blnCreditDiv Then
                '200~211 : 봉사료 12Byte
                requestString &= "000000000000"

                ' 212~223 : 부가세 12Byte
                requestString &= intVat.ToString.PadLeft(12, "0")

                ' 224~235 : 면세금액 12Byte
                requestString &= "000000000000"
                requestString &= intAmountTaxFree.ToString.PadLeft(12, "0")
            Else
                '200~211 : 봉사료 12Byte
                requestString &= "000000000000"

                ' 212~223 : 부가세 12Byte
                requestString &= intVat.ToString.PadLeft(12, "0")

                ' 224~235 : 공급가액 12Byte
                requestString &= (intAmount - intVat).ToString.PadLeft(12, "0")
                requestString &= intAmountTaxFree.ToString.PadLeft(12, "0")
            End If

            '236~253 : 예비1 18Byte
            requestString &= "  "
            requestString &= "                "

            '원거래 일자 : 210706
            If strAuthNum.Length = 0 And strAuthDate.Length = 0 Then
                '270~281 : 원거래 승인번호 12Byte
                requestString &= "            "

                '282~287 : 원거래 일자 6Byte
                requestString &= "      "
            Else
                '270~281 : 원거래 승인번호 12Byte
                requestString &= strAuthNum.PadRight(12, " ")

                '282~287 : 원거래 일자 6Byte
                requestString &= strAuthDate
            End If

            ' 254~416 : (63장부가 사용) 카드번호, 유효기간은 423쪽참조 63Byte
            requestString &= strBlank.PadLeft(163, " ")

            '417 : 전자서명X 구분
            If intAmount <= 50000 Then
                ' At 50000 or less the stored signature type is sent; above that, "F" is sent.
                ' fnKsNetPrint checks the same 50000 limit to decide between the no-signature
                ' marker and the signature image.
                If strKsSignType.Length = 0 Then
                    strKsSignType = "X"
                End If
                requestString &= strKsSignType
            Else
                'ASCII "F"
                requestString &= "F"
            End If

            ' n-2 : ETX 1byte
            requestString &= ETX

            ' n-1 : CR 1byte
            requestString &= CR

            ' 전문헤더 추가 (전문길이, 4 Byte)
            requestString = String.Format("{0:0000}", requestString.Length) & requestString '' '숫자 4자리로 전문앞에 길이포함

            ' The four-digit prefix added just above counts the characters from STX to CR. For
            ' example, a 450-character body gets the prefix "0450". That full length-prefixed
            ' string is what goes to ReqAppr.
            resLength = ReqAppr(responseBuffer, IP, PORT, requestString, requestString.Length, 0)

            Dim strRespString As String
            ' The whole buffer is decoded, trailing zero bytes included, so the log keeps the raw
            ' reply exactly as it was received.
            strRespString = myEncode.GetString(responseBuffer, 0, responseBuffer.Length)

            ' These fields are cleared first so that a declined or failed request cannot print
            ' values left over from the previous transaction.
            strResultAuthDateFull = ""
            strResultAuthDate = ""
            strResultAuthNum = ""
            strResultVanTR = ""
            strResultCreditComFull = ""
            strResultCreditCom = ""
            strResultCreditNum = ""

            strResultError = ""
            strResultErrorMsg = ""

            ' Details are read only when the status byte is "O" and the result is "0000". Any
            ' other reply fills only the error code and message.
            If resLength > 0 Then
                strResStatus = myEncode.GetString(responseBuffer, 40, 1).Trim
                strResResult = myEncode.GetString(responseBuffer, 41, 4).Trim
                If strResStatus = "O" And strResResult = "0000" Then
                    ' The first 12 bytes at offset 49 are yyMMddHHmmss. The first six of those
                    ' give the yyMMdd date used for later cancels.
                    strResultAuthDateFull = myEncode.GetString(responseBuffer, 49, 12).Trim
                    strResultAuthDate = myEncode.GetString(responseBuffer, 49, 6).Trim
                    strResultAuthNum = myEncode.GetString(responseBuffer, 94, 12).Trim
                    strResultVanTR = myEncode.GetString(responseBuffer, 106, 20).Trim

                    ' Card replies also carry the issuer names at offsets 143 and 161. Both card
                    ' and cash replies carry the card or identity number at offset 336.
                    If blnCreditDiv Then
                        strResultCreditComFull = myEncode.GetString(responseBuffer, 143, 16).Trim
                        strResultCreditCom = myEncode.GetString(responseBuffer, 161, 16).Trim
                        strResultCreditNum = myEncode.GetString(responseBuffer, 336, 16).Trim
                    Else
                        strResultCreditNum = myEncode.GetString(responseBuffer, 336, 16).Trim
                    End If
                Else
                    strResultError = myEncode.GetString(responseBuffer, 41, 4).Trim
                    strResultErrorMsg = myEncode.GetString(responseBuffer, 62, 16).Trim
                End If
            Else
                ' With no reply, the error fields are read from the same offsets of the unfilled
                ' buffer.
                strResultError = myEncode.GetString(responseBuffer, 41, 4).Trim
                strResultErrorMsg = myEncode.GetString(responseBuffer, 62, 16).Trim
            End If

            ' An error while logging or showing messages is reported together with the request and
            ' the raw reply. The outer function then returns its empty default.
            Try
                If resLength > 0 Then
                    ' Every received reply is logged, including declines, with both the request
                    ' and the raw reply strings. The key returned identifies the row that
                    ' fnInitRePrintInfo and fnKsNetCancel later use.
                    intKsCatKey = fnGetExecProcScalar(SV_MAIN, "CS_KSCAT_INSERT",
                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                            New SqlParameter("@MemberKey", intMemberKey),
                            New SqlParameter("@KsCode", strCode),
                            New SqlParameter("@KsAmount", intAmount.ToString),
                            New SqlParameter("@KsAmountTaxFree", intAmountTaxFree.ToString),
                            New SqlParameter("@KsVat", intVat.ToString),
                            New SqlParameter("@KsCatReq", requestString),
                            New SqlParameter("@KsCatRes", strRespString),
                            New SqlParameter("@ResultAuthDateFull", strResultAuthDateFull),
                            New SqlParameter("@ResultAuthDate", strResultAuthDate),
                            New SqlParameter("@ResultAuthNum", strResultAuthNum),
                            New SqlParameter("@ResultVanTR", strResultVanTR),
                            New SqlParameter("@ResultError", strResultError),
                            New SqlParameter("@ResultErrorMsg", strResultErrorMsg),
                            New SqlParameter("@Installment", intInstallment.ToString),
                            New SqlParameter("@Consumer", intConsumer.ToString),
                            New SqlParameter("@Count", strCount),
                            New SqlParameter("@ResultCreditComFull", strResultCreditComFull),
                            New SqlParameter("@ResultCreditCom", strResultCreditCom),
                            New SqlParameter("@ResultCreditNum", strResultCreditNum))

                    ' A reply that is received but cannot be logged counts as a failure, even if
                    ' the terminal approved it.
                    If intKsCatKey > 0 Then
                        ' "OK" is also treated as success, although detail fields are filled only
                        ' for "0000".
                        If strResResult = "0000" Or strResResult = "OK" Then
                            ' An empty issuer name becomes "OK", so the part after the colon is
                            ' never empty on success.
                            If strResultCreditComFull.Length = 0 Then strResultCreditComFull = "OK"
                            fnKsNetReq = intKsCatKey.ToString & ":" & strResultCreditComFull
                        Else
                            ' Known decline codes get their own message. For 8375, the message
                            ' depends on whether the request was a card cancel (B1) or not. Other
                            ' codes show the terminal's own message text.
                            If strResultError = "7979" Then
                                ShowMsg("결제실패: 아직 승인처리가 되지 않은 카드사입니다. 가맹점 승인 후 해당 카드사 결제가 가능합니다.", MsgBoxStyle.Exclamation)
                            ElseIf strResultError = "8326" Then
                                ShowMsg("결제실패: 신용카드 사용한도 초과로 결제를 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
                            ElseIf strResultError = "8373" Then
                                ShowMsg("결제실패: 체크카드 잔액이 부족하여 결제를 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
                            ElseIf strResultError = "8375" Then
                                If strCode.ToUpper = "B1" Then
                                    ShowMsg("취소실패: 입금처리가 완료된 거래의 임의 취소를 할 수 없습니다. 해당 카드로사로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                                Else
                                    ShowMsg("결제실패: 등록되지 않은 카드 단말기입니다. 대리점으로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                                End If
                            ElseIf strResultError = "8418" Then
                                ShowMsg("결제실패: 사용할 수 없는 카드입니다.", MsgBoxStyle.Exclamation)
                            Else
                                ShowMsg("결제실패: " & strResultErrorMsg, MsgBoxStyle.Exclamation)
                            End If
                        End If
                    Else
                        ShowMsg("결제실패: DB 입력을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    ' With no reply, the return value chooses the message: 0 means the service is
                    ' not running, -10054 gets port advice, and anything else shows the error text
                    ' or the raw return value.
                    If resLength = 0 Then
                        ShowMsg("KSCAT 서비스가 시작되지 않았습니다.", MsgBoxStyle.Exclamation)
                    ElseIf resLength = -10054 Then
                        ' Port 27015 gets specific advice to move both the terminal interface and
                        ' the app to port 27016.
                        If PORT = 27015 Then
                            ShowMsg("iTunes 등의 애플社 프로그램이 설치된 경우 통신을 할 수 없습니다." & vbCrLf &
                                    "해당 프로그램을 삭제하거나 KSCAT I/F 포트 및 비타민CRM 통신 포트를 27015에서 27016으로 변경하시기 바랍니다.", 48)
                        Else
                            ShowMsg("현재 설정한 통신 포트 " & PORT & "로의 통신이 불가합니다." & vbCrLf &
                                    "KSCAT I/F 포트 및 비타민CRM 통신 포트를 다른 포트 번호로 변경하시기 바랍니다.", 48)
                        End If
                    Else
                        If strResultErrorMsg.Trim.Length = 0 Then
                            strResultErrorMsg = "알 수 없는 오류 (result = " & resLength & ")"
                        End If

                        ShowMsg("결제실패: " & strResultErrorMsg, MsgBoxStyle.Exclamation)
                    End If

                    ' Returns early so the caller gets an empty string with no log key.
                    Return ""
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_KSNET:fnKsNetReq", ex, requestString & vbCrLf & "---" & vbCrLf & strRespString)
            End Try

            '0000 : 승인완료시
            '1362 : 미등록단말기V단말기
            '2000 : 금액이 맞지 않습니다.
            '2947 : 결개월수가 맞지 않습니다.
            '0404 : 알수없는 에러가 발생하였습니다.

        Catch ex As Exception
            ' A missing native library surfaces as an exception whose message names the DLL. That
            ' case gets a reinstall message instead of an error report.
            If InStr(ex.Message, "ksnetcomm.dll") > 0 Then
                ShowMsg("결제실패: KSNET 모듈이 설치되지 않았습니다. 비타민CRM을 재설치하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Else
                fnErrorReport("FUNC_KSNET:fnKsNetReq", ex)
            End If
        End Try

    End Function

    ''' <summary>
    ''' Marks a logged transaction as cancelled using the stored cancel key and the remove-payment
    ''' flag. It returns true only when the procedure returns a positive value, and false on zero or
    ''' on an error.
    ''' </summary>
    Public Function fnKsNetCancel(ByVal intKsCatKey As Integer) As Boolean
        fnKsNetCancel = False

        Try
            If fnGetExecProcScalar(SV_MAIN, "CS_KSCAT_UPDATE_CANCEL",
                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                            New SqlParameter("@CancelKsCatKey", intCancelKsCatKey),
                            New SqlParameter("@KsCatKey", intKsCatKey),
                            New SqlParameter("@PayRemoveTF", blnCancelPayRemoveTF)) > 0 Then

                Return True
            End If
        Catch ex As Exception
            fnErrorReport("KsNetCat:fnKsNetCancel", ex)
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Prints a receipt without contacting the terminal, using the given code and a yyMMddHHmmss
    ''' time. VAT is recomputed from the amounts in the same way as in fnKsNetReq.
    ''' </summary>
    Public Function fnKsNetPrintWithoutTran(ByVal Code As String, ByVal ResultAuthDateFull As String) As Boolean
        strCode = Code
        intVat = CInt((intAmount - intAmountTaxFree) / 11)        ' 설정 안되면 강제로 부가세 부여
        strResultAuthDateFull = ResultAuthDateFull
        Return fnKsNetPrint()
    End Function

    ''' <summary>
    ''' Prints the merchant copy (when enabled) and then the customer copy from the current fields.
    ''' It returns false when the port is unknown, the print session cannot open, or an error stops
    ''' printing.
    ''' </summary>
    Public Function fnKsNetPrint() As Boolean
        Dim KsCatPort = fnGetKsCatPort()
        Dim strComPort As Integer = 0
        Dim strComSpeed As Integer = 0
        ' The port query returns "port:speed", such as "03:9600". A failed query gives "0:0",
        ' which fails the check below.
        If KsCatPort.Length > 0 Then
            strComPort = KsCatPort.Split(":")(0)
            strComSpeed = KsCatPort.Split(":")(1)
        End If
        If strComPort > 0 And strComSpeed > 0 Then
            ' The serial port is set before the session opens. The Finally block always closes the
            ' session, even when opening failed or printing threw an error.
            Try
                'COM 포트 Open
                CATSerialPort(strComPort, strComSpeed)

                Dim strItemName As String = ""
                Dim strPrint As String = ""
                Dim intBlankCnt As Integer = 0

                '영수증 승인/취소 포지션 오픈
                If CATAsyncOpen(WinPtr) = 0 Then

                    Dim i As Integer
                    ' Pass 0 prints the merchant copy and pass 1 prints the customer copy. Each
                    ' pass ends with its own paper cut.
                    For i = 0 To 1

                        ' Only the merchant pass is skipped, and only when merchant copies are
                        ' switched off. The customer copy always prints.
                        If Not (i = 0 And Not blnKsPrintComTF) Then
                            ' Codes X1 and Y1 never come from fnKsNetReq. They reach this point
                            ' only through fnKsNetPrintWithoutTran or a stored row.
                            Select Case strCode.ToUpper
                                Case "A1"
                                    CATAsyncPrintString(getCenter("신용승인", 7), 7)
                                Case "B1"
                                    CATAsyncPrintString(getCenter("신용취소", 7), 7)
                                Case "C1"
                                    If intConsumer = 0 Then
                                        CATAsyncPrintString(getCenter("현금승인(소득공제)", 7), 7)
                                    ElseIf intConsumer = 1 Then
                                        CATAsyncPrintString(getCenter("현금승인(지출증빙)", 7), 7)
                                    End If
                                Case "D1"
                                    If intConsumer = 0 Then
                                        CATAsyncPrintString(getCenter("현금취소(소득공제)", 7), 7)
                                    ElseIf intConsumer = 1 Then
                                        CATAsyncPrintString(getCenter("현금취소(지출증빙)", 7), 7)
                                    End If
                                Case "X1", "Y1"
                                    CATAsyncPrintString(getCenter("영수증", 7), 7)
                            End Select
                            CATAsyncPrintLineFeed(1)

                            CATAsyncPrintString(getText(strKsComTitle, "", 1), 1)

                            ' The right side of the owner line shows which copy this is.
                            If i = 0 Then
                                strPrint = "[가맹점용]"
                            Else
                                strPrint = "[고객용]"
                            End If
                            CATAsyncPrintString(getText("대  표 : " & strKsComName, strPrint, 1), 1)
                            CATAsyncPrintString(getText("사업자 : " & strKsComNum, "T. " & strKsComTel, 1), 1)
                            CATAsyncPrintString(getText("주  소 : " & strKsComAddr, "", 1), 1)
                            CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)

                            ' The column header appears only when there is at least one item line
                            ' to print.
                            If strProductTitle.Length > 0 Or arList.Count > 0 Or lvList.Items.Count > 0 Then
                                If intMaxTextCnt = 48 Then
                                    CATAsyncPrintString(getText("           상품명             수량          금액", "", 1), 1)
                                ElseIf intMaxTextCnt = 42 Then
                                    CATAsyncPrintString(getText("         상품명           수량        금액", "", 1), 1)
                                End If
                            End If

                            ' A product title prints as a single line with a count of 1 and the
                            ' full amount as its price.
                            If strProductTitle.Length > 0 Then
                                CATAsyncPrintLineFeed(1)

                                Try
                                    If strProductTitle.Length > 12 Then
                                        strProductTitle = strProductTitle.Substring(0, 12)
                                    End If
                                    strPrint = fnFormatComma(CStr(intAmount))
                                    ' The count and the price share 15 columns. For example,
                                    ' "11,000" with count "1" leaves 8 spaces. A negative result
                                    ' is clamped to 0.
                                    intBlankCnt = 15 - strPrint.Length - 1
                                    If intBlankCnt < 0 Then
                                        intBlankCnt = 0
                                    End If
                                    strPrint = "1" & Space(intBlankCnt) & strPrint
                                    CATAsyncPrintString(getText(strProductTitle, strPrint, 1), 1)
                                    If intPriceSale > 0 Then
                                        strPrint = "(할인 -" & fnFormatComma(intPriceSale) & ")"
                                        CATAsyncPrintString(getText("", strPrint, 1), 1)
                                    End If
                                    CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                                Catch ex As Exception
                                    fnErrorReport("FUNC_KSNET:fnKsNetPrint", ex, strProductTitle)
                                End Try
                            End If

                            ' The array list takes priority over the list view when both have
                            ' items.
                            If (arList.Count > 0) Then
                                CATAsyncPrintLineFeed(1)
                                For Each rcData As RcCode In arList
                                    Try
                                        Dim rcRow = CType(rcData.fnCode(0), DataRow)

                                        strItemName = rcData.fnCode(1)
                                        If strItemName.Length > 12 Then
                                            strItemName = strItemName.Substring(0, 12)
                                        End If
                                        ' Same 15-column layout as the title line. For example,
                                        ' count "2" and price "3,500" give 15 - 5 - 1 = 9 spaces
                                        ' between them.
                                        strPrint = fnFormatComma(rcData.fnCode(4))
                                        intBlankCnt = 15 - strPrint.Length - CStr(rcData.fnCode(3)).Length
                                        If intBlankCnt < 0 Then
                                            intBlankCnt = 0
                                        End If
                                        strPrint = CStr(rcData.fnCode(3)) & Space(intBlankCnt) & strPrint

                                        CATAsyncPrintString(getText(strItemName, strPrint, 1), 1)
                                        If rcData.fnCode(5) > 0 Then
                                            strPrint = "(할인 -" & fnFormatComma(rcData.fnCode(5)) & ")"
                                            CATAsyncPrintString(getText("", strPrint, 1), 1)
                                        End If
                                    Catch ex As Exception
                                        fnErrorReport("FUNC_KSNET:fnKsNetPrint", ex, rcData.fnCode(1))
                                    End Try
                                Next
                                CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                            ElseIf (lvList.Items.Count > 0) Then
                                CATAsyncPrintLineFeed(1)
                                ' Here the name comes from fnText and the tag positions differ
                                ' from the array list: 1 is the count, 2 is the line total and 12
                                ' is the sale.
                                For Each item As Windows.Forms.ListViewItem In lvList.Items
                                    Try
                                        Dim rcData As RcCode = RcCode.fnCtype(item.Tag)

                                        strItemName = rcData.fnText
                                        If strItemName.Length > 12 Then
                                            strItemName = strItemName.Substring(0, 12)
                                        End If
                                        ' The list view's tags (FUNC_PAYMENT, frmMemberPaymentAdd) hold 1 count, 2 line
                                        ' total and 12 sale.
                                        strPrint = fnFormatComma(rcData.fnCode(2))
                                        intBlankCnt = 15 - strPrint.Length - CStr(rcData.fnCode(1)).Length
                                        If intBlankCnt < 0 Then
                                            intBlankCnt = 0
                                        End If
                                        strPrint = CStr(rcData.fnCode(1)) & Space(intBlankCnt) & strPrint

                                        CATAsyncPrintString(getText(strItemName, strPrint, 1), 1)
                                        If rcData.fnCode(12) > 0 Then
                                            strPrint = "(할인 -" & fnFormatComma(rcData.fnCode(12)) & ")"
                                            CATAsyncPrintString(getText("", strPrint, 1), 1)
                                        End If
                                        rcData = Nothing
                                    Catch ex As Exception
                                        fnErrorReport("FUNC_KSNET:fnKsNetPrint", ex, RcCode.fnCtype(item.Tag).fnText)
                                    End Try
                                Next
                                CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                            End If

                            ' The summary lines appear only for non-zero values. The separator
                            ' after them prints when there is a discount or an unpaid amount, and
                            ' not for points alone.
                            If Not intPriceSale = 0 Then CATAsyncPrintString(getText("할인", fnFormatComma(intPriceSale), 1), 1)
                            If Not intPointUse = 0 Then CATAsyncPrintString(getText("포인트 " & fnFormatComma(intPointUse).PadLeft(10, " ") & "P", "", 1), 1)
                            If Not intPriceUnPay = 0 Then CATAsyncPrintString(getText("미납", fnFormatComma(intPriceUnPay), 1), 1)
                            If Not intPriceSale = 0 Or Not intPriceUnPay = 0 Then CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)

                            strPrint = ""
                            ' Cancels and the Y1 receipt show the tax-free, VAT and total amounts
                            ' with a leading minus sign.
                            If strCode = "B1" Or strCode = "D1" Or strCode = "Y1" Then strPrint = "-"
                            If intAmountTaxFree > 0 Then CATAsyncPrintString(getText("면세금액", strPrint & fnFormatComma(intAmountTaxFree), 1), 1)
                            If intVat > 0 Then CATAsyncPrintString(getText("부가세액", strPrint & fnFormatComma(intVat), 1), 1)
                            CATAsyncPrintString(getText("합계", strPrint & fnFormatComma(intAmount), 2), 2)

                            CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)

                            ' For card codes, the issuer line and an installment label are
                            ' printed. The label becomes "N개월 할부" when the installment count is
                            ' above 1.
                            If strCode = "A1" Or strCode = "B1" Then
                                CATAsyncPrintString(getText(strResultCreditComFull, "", 2), 2)
                                strPrint = "일시불"
                                If intInstallment > 1 Then strPrint = intInstallment & "개월 할부"
                            End If

                            If strResultCreditNum.Length > 0 Then
                                CATAsyncPrintString(getText("카드번호 : " & strResultCreditNum, strPrint, 1), 1)
                            End If

                            ' A 12-character stamp "210706123045" prints as "2021-07-06 12:30:45".
                            ' Any other length prints unchanged.
                            strPrint = strResultAuthDateFull
                            If strResultAuthDateFull.Length = 12 Then
                                strPrint = "20" & strPrint.Substring(0, 2) & "-" & strPrint.Substring(2, 2) & "-" & strPrint.Substring(4, 2) _
                                         & " " & strPrint.Substring(6, 2) & ":" & strPrint.Substring(8, 2) & ":" & strPrint.Substring(10, 2)
                            End If
                            CATAsyncPrintString(getText("거래일시 : " & strPrint, "", 1), 1)
                            If strResultAuthNum.Length > 0 Then CATAsyncPrintString(getText("승인번호 : " & strResultAuthNum, "", 1), 1)
                            If strResultVanTR.Length > 0 Then CATAsyncPrintString(getText("거래번호 : " & strResultVanTR, "", 1), 1)
                            If strCount.Length > 0 Then CATAsyncPrintString(getText("전표번호 : " & strCount, "", 1), 1)
                            If strKsPrintId.Length > 0 Then CATAsyncPrintString(getText("단 말 기 : " & strKsPrintId, "", 1), 1)

                            ' The customer copy adds the refund note, points, coupon and barcode,
                            ' but only for the approval-type codes A1, C1 and X1.
                            If i = 1 Then
                                If strCode = "A1" Or strCode = "C1" Or strCode = "X1" Then
                                    If KsPrintRefundMent.Length > 0 Then
                                        CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                                        CATAsyncPrintString(getText(KsPrintRefundMent, "", 1), 1)
                                    End If

                                    ' The point block needs a member and a non-zero balance,
                                    ' deposit or use.
                                    If blnKsPrintPointTF Then
                                        If intMemberKey > 0 AndAlso (intMemberPoint > 0 _
                                            Or (intPointDeposit > 0) _
                                            Or (intPointUse > 0)) Then

                                            CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                                            CATAsyncPrintString(getText("[포인트 정보]", "", 1), 1)
                                            CATAsyncPrintString(getText("고 객 명 : " & strMemberName & IIf(strMemberNo.Length > 0, " (" & strMemberNo & ")", ""), "", 1), 1)
                                            If blnRePrintTF = False AndAlso (intPointDeposit > 0) Then
                                                CATAsyncPrintString(getText("발    생 : " & fnFormatComma(intPointDeposit).PadLeft(10, " ") & "P", "", 1), 1)
                                            End If
                                            ' The balance shown is stored points plus points
                                            ' earned minus points used. For example, 1000 + 50 - 0
                                            ' prints 1,050P.
                                            CATAsyncPrintString(getText("누    적 : " & fnFormatComma(intMemberPoint + intPointDeposit - intPointUse).PadLeft(10, " ") & "P", "", 1), 1)
                                        End If
                                    End If

                                    ' Coupons are issued only on a first print of an approval for
                                    ' a known member, and only when automatic coupons are enabled.
                                    If blnReceiptAutoCouponTF And Not blnRePrintTF AndAlso intMemberKey > 0 Then '기존영수증 출력용 제외
                                        Dim agreeCouponTF As Boolean = False
                                        Dim datNow As DateTime = Now

                                        ' In case 1, a threshold of 30000 issues a coupon for a
                                        ' 30000 charge but not for 29999.
                                        Select Case intReceiptCouponCase
                                            Case 0
                                                Dim rdClass As New Random
                                                ' The coupon is issued when a random draw from 0 to 99
                                                ' is below the configured value. For example, a value
                                                ' of 30 issues on 30 of 100 draws. A value of 0 or
                                                ' less never issues, and above 99 always does.
                                                If rdClass.Next(100) < intReceiptCouponCaseValue Then agreeCouponTF = True
                                            Case 1
                                                If intAmount >= intReceiptCouponCaseValue Then agreeCouponTF = True
                                            Case 2
                                                agreeCouponTF = True
                                        End Select

                                        If agreeCouponTF Then
                                            ' The expiry is measured from the moment of printing.
                                            Select Case intCouponLimitDate
                                                Case 0
                                                    datNow = Now.AddDays(7)
                                                Case 1
                                                    datNow = Now.AddDays(14)
                                                Case 2
                                                    datNow = Now.AddMonths(1)
                                                Case 3
                                                    datNow = Now.AddMonths(3)
                                                Case 4
                                                    datNow = Now.AddMonths(6)
                                                Case 5
                                                    datNow = Now.AddYears(1)
                                            End Select

                                            Try
                                                ' A coupon record is created first, then a
                                                ' six-character number is tied to the member. The
                                                ' coupon section prints only if that second insert
                                                ' returns a positive value.
                                                Dim intCouponKey As Integer = fnGetExecProcScalar(SV_MAIN, "CS_COUPON_INSERT",
                                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@CouponKey", 0),
                                                        New SqlParameter("@CouponTitle", "영수증 쿠폰"),
                                                        New SqlParameter("@CouponDesc", ""),
                                                        New SqlParameter("@SaleRate", intCouponSaleRate),
                                                        New SqlParameter("@SalePrice", intCouponSalePrice),
                                                        New SqlParameter("@LimitDate", datNow),
                                                        New SqlParameter("@MinPayPrice", intCouponMinPayPrice),
                                                        New SqlParameter("@MaxSalePrice", intCouponMaxSalePrice),
                                                        New SqlParameter("@EtcMemo", "자동 발행"),
                                                        New SqlParameter("@SmsMessage", ""))

                                                Dim strCouponNumber As String = fnGetRandomString(6, True)

                                                If fnGetExecProcScalar(SV_MAIN, "CS_COUPON_NUMBER_INSERT",
                                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@CouponKey", intCouponKey),
                                                        New SqlParameter("@CouponNumber", strCouponNumber),
                                                        New SqlParameter("@MemberKey", intMemberKey)) > 0 Then

                                                    Call fnAddWorking(WORK_UPDATE, "쿠폰 발행 ", intMemberKey, 0, 0, 0, False)

                                                    '' '최초 발행한 쿠폰을 출력한다. (쿠폰번호, 할인율, 유효기간)
                                                    CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                                                    CATAsyncPrintString(getText("[쿠폰 정보]", "", 1), 1)
                                                    ' A percentage coupon is shown in preference to a
                                                    ' fixed-amount coupon. If neither value is set, no
                                                    ' title line is printed.
                                                    If intCouponSaleRate > 0 Then
                                                        CATAsyncPrintString(getText(intCouponSaleRate & "% 할인 쿠폰", "", 2), 2)
                                                    ElseIf intCouponSalePrice > 0 Then
                                                        CATAsyncPrintString(getText(fnFormatComma(intCouponSalePrice) & "원 할인 쿠폰", "", 2), 2)
                                                    End If
                                                    CATAsyncPrintString(getText("쿠폰번호 : " & strCouponNumber, "", 1), 1)
                                                    CATAsyncPrintString(getText("유효기간 : ~" & datNow.ToString("yyyy-MM-dd"), "", 1), 1)

                                                    CATAsyncPrintLineFeed(1)
                                                    CATAsyncPrintString(getText("*축하합니다. 이 쿠폰번호를 다음 구매시 제시하시면, 할인을 받으실 수 있습니다.", "", 1), 1)
                                                End If
                                            Catch ex As Exception
                                                fnErrorReport("FUNC_KSNET:fnKsNetPrint", ex, "쿠폰 발행")
                                            End Try

                                        End If
                                    End If

                                    ' And binds tighter than Or, so this reads as (type 1 with a
                                    ' card number) or (type 2 with a mobile number), on top of the
                                    ' barcode switch.
                                    If blnKsPrintBarCodeTF AndAlso (intKsPrintBarCodeType = 1 And (strCardNumber.Length > 0) Or intKsPrintBarCodeType = 2 And (strMemberMobile.Length > 0)) Then
                                        CATAsyncPrintLineFeed(1)
                                        '' '문자열은 숫자로만 이루어져야 하며, 길이는 짝수여야 합니다. (길이가 홀수인 경우, 앞에 '0'이 append됩니다.)
                                        CATAsyncPrintBarCode(System.Text.Encoding.GetEncoding(949).GetBytes(IIf(intKsPrintBarCodeType = 1, strCardNumber, strMemberMobile)))
                                    End If
                                End If

                                ' The closing note prints centered on the customer copy for every
                                ' code, not just approvals.
                                If KsPrintReceiptMent.Length > 0 Then
                                    CATAsyncPrintLineFeed(1)
                                    CATAsyncPrintString(getCenter(KsPrintReceiptMent, 1), 1)
                                End If

                                'Bimap 파일 인쇄 (승인 영수증 인쇄시에만)
                            ElseIf strCode = "A1" Or strCode = "B1" Then
                                ' On the merchant copy of card approvals and cancels, small
                                ' amounts with type "X" print the no-signature marker. All other
                                ' cases print the signature image, or a text note when no image
                                ' file is found.
                                If intAmount <= 50000 And strKsSignType = "X" Then
                                    CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                                    CATAsyncPrintString(getText("(무서명거래)", "", 1), 1)
                                Else
                                    CATAsyncPrintString(getText(StrDup(intMaxTextCnt, "-"), "", 1), 1)
                                    ' A configured folder is used as it is. Otherwise three fixed
                                    ' install folders are tried in turn, and the last one tried is
                                    ' kept even if the file does not exist.
                                    If My.Settings.CONFIG_KSNET_SIGN_PATH.Length > 0 Then
                                        strPrint = My.Settings.CONFIG_KSNET_SIGN_PATH.TrimEnd("\") & "\sign.bmp"
                                    Else
                                        strPrint = "C:\KSCAT\sign.bmp"
                                        If IO.File.Exists(strPrint) = False Then
                                            strPrint = "C:\Program Files (x86)\KSCAT\sign.bmp"
                                            If IO.File.Exists(strPrint) = False Then
                                                strPrint = "C:\Program Files\KSCAT\sign.bmp"
                                            End If
                                        End If
                                    End If

                                    If IO.File.Exists(strPrint) Then
                                        CATAsyncPrintString(getText("서명", "", 1), 1)
                                        CATAsyncPrintImage(System.Text.Encoding.GetEncoding(949).GetBytes(strPrint), 3, 1)
                                    Else
                                        CATAsyncPrintString(getText("전자서명전표", "", 1), 1)
                                    End If
                                End If
                            End If

                            ' The cashier's name prints right-aligned on its own line when one is
                            ' set.
                            If strPayUserName.Length > 0 Then
                                CATAsyncPrintString(getText("", "수납 " & strPayUserName, 1), 1)
                            End If
                            ''Footer
                            CATAsyncPrintLineFeed(3)

                            'Receipt를 Cut한다. (단말기의 경우, 인쇄된 Receipt를 툭~ 뜯는 대신 전달된 명령을 통해서Cut을 수행합니다.)
                            CATAsyncPrintPaperCut()
                        End If
                    Next
                Else
                    ' Returns before any copy prints. The Finally block still closes the session.
                    ShowMsg("단말기 포트를 열지 못하였습니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If

            Catch ex As Exception
                fnErrorReport("FUNC_KSNET:fnPrint", ex)
                Return False
            Finally
                'COM 포트 CLOSE
                CATAsyncClose()
            End Try
        Else
            ShowMsg("단말기 통신 정보를 가져오지 못하였습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' True means the session opened and both passes ran. Errors inside single item lines or
        ' the coupon block are reported but do not change this result.
        Return True

    End Function

    ''' <summary>
    ''' Left-pads text so it is centered within the receipt width. Width is measured in bytes with
    ''' the system default encoding, and the text is returned as code page 949 bytes for
    ''' CATAsyncPrintString.
    ''' </summary>
    Private Function getCenter(ByVal txt As String, ByVal size As Integer) As Byte()
        Dim realByte As Integer = Encoding.Default.GetByteCount(txt)
        Dim left As Integer = 0

        Try
            If size = 1 Or size = 5 Then
                If realByte > intMaxTextCnt Then
                    txt = txt.Substring(0, Math.Min(txt.Length, 24))
                    realByte = Encoding.Default.GetByteCount(txt)
                End If
                ' For "ABC" at size 1, (42 - 3) / 2 = 19.5. Assigning that to an Integer rounds to
                ' even, giving 20 spaces.
                left = (intMaxTextCnt - realByte) / 2

                If left < 0 Then left = 0
                txt = Space(left) & txt
            Else
                ' Other sizes center within half the width. Overlong text is cut to 12 characters
                ' there, or to 24 characters for sizes 1 and 5.
                If realByte > intMaxTextCnt / 2 Then
                    txt = txt.Substring(0, Math.Min(txt.Length, 12))
                    realByte = Encoding.Default.GetByteCount(txt)
                End If
                left = (intMaxTextCnt / 2 - realByte) / 2

                If left < 0 Then left = 0
                txt = Space(left) & txt
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:getCenter", ex)
        End Try

        Return Text.Encoding.GetEncoding(949).GetBytes(txt)
    End Function

    ''' <summary>
    ''' Builds one line with txtLeft at the left edge and txtRight at the right edge, padding with
    ''' spaces up to the byte width for the given size. It returns code page 949 bytes.
    ''' </summary>
    Private Function getText(ByVal txtLeft As String, ByVal txtRight As String, ByVal size As Integer) As Byte()
        Dim txt As String = ""
        Dim realByte1 As Integer = Encoding.Default.GetByteCount(txtLeft)
        Dim realByte2 As Integer = Encoding.Default.GetByteCount(txtRight)
        Dim valueCnt As Integer = 0

        Try
            ' With no right text the left text goes out as it is, with no trimming or padding.
            If txtRight.Length = 0 Then
                txt = txtLeft
            ElseIf size = 1 Or size = 5 Then
                ' If both sides together exceed the width, each is cut to 12 characters, or to 6
                ' for other sizes, before the gap is measured again.
                If realByte1 + realByte2 > intMaxTextCnt Then
                    txtLeft = txtLeft.Substring(0, Math.Min(txtLeft.Length, 12))
                    txtRight = txtRight.Substring(0, Math.Min(txtRight.Length, 12))
                    realByte1 = Encoding.Default.GetByteCount(txtLeft)
                    realByte2 = Encoding.Default.GetByteCount(txtRight)
                End If
                ' At width 42, "Total" and "1,000" leave 42 - 5 - 5 = 32 spaces. At size 2 the
                ' width is 21, which leaves 11 spaces.
                valueCnt = intMaxTextCnt - realByte1 - realByte2
                If valueCnt < 0 Then valueCnt = 0
                txt = txtLeft & Space(valueCnt) & txtRight
            Else
                If realByte1 + realByte2 > intMaxTextCnt / 2 Then
                    txtLeft = txtLeft.Substring(0, Math.Min(txtLeft.Length, 6))
                    txtRight = txtRight.Substring(0, Math.Min(txtRight.Length, 6))
                    realByte1 = Encoding.Default.GetByteCount(txtLeft)
                    realByte2 = Encoding.Default.GetByteCount(txtRight)
                End If
                valueCnt = intMaxTextCnt / 2 - realByte1 - realByte2
                If valueCnt < 0 Then valueCnt = 0
                txt = txtLeft & Space(valueCnt) & txtRight
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:getText", ex)
        End Try

        Return Text.Encoding.GetEncoding(949).GetBytes(txt)
    End Function

    ''' <summary>
    ''' Reloads a logged transaction into the fields fnKsNetPrint reads and marks the object as a
    ''' reprint. If several rows come back, the last row wins. If none come back, the fields keep
    ''' their current values.
    ''' </summary>
    Public Sub fnInitRePrintInfo(ByVal KsCatKey As Integer)
        Try
            Dim tblMain As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_KSCAT_SELECT",
                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlParameter("@KsCatKey", KsCatKey))

            If tblMain.Rows.Count > 0 Then
                For Each drRow As DataRow In tblMain.Rows
                    blnRePrintTF = True

                    strCode = drRow.Item("KsCode")
                    strCount = drRow.Item("Count")
                    intInstallment = drRow.Item("Installment")
                    intConsumer = drRow.Item("Consumer")
                    intAmount = drRow.Item("KsAmount")
                    intAmountTaxFree = drRow.Item("KsAmountTaxFree")
                    intVat = drRow.Item("KsVat")

                    strResultAuthDateFull = drRow.Item("ResultAuthDateFull")
                    strResultAuthDate = drRow.Item("ResultAuthDate")
                    strResultAuthNum = drRow.Item("ResultAuthNum")
                    strResultVanTR = drRow.Item("ResultVanTR")
                    strResultCreditComFull = drRow.Item("ResultCreditComFull")
                    strResultCreditCom = drRow.Item("ResultCreditCom")
                    strResultCreditNum = drRow.Item("ResultCreditNum")
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:fnInitRePrintInfo", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the terminal service which serial port and speed its printer uses, and returns them as
    ''' "port:speed". Either part falls back to "0" when the query fails or the status is not
    ''' "0000".
    ''' </summary>
    Private Function fnGetKsCatPort() As String
        Dim strComPort As String = ""
        Dim strComSpeed As String = ""

        Try
            Dim requestString As String = ""
            Dim responseBuffer As Byte() = New Byte(4096) {}
            Dim resLength As Integer = 0
            '-----------------------------------------------------------------------------------
            '전문생성부
            '-----------------------------------------------------------------------------------
            Dim requestTelegram As String = String.Empty
            Dim strBlank As String = String.Empty

            Dim STX As String = Convert.ToChar(2).ToString
            Dim FS As String = Convert.ToChar(28).ToString
            Dim ETX As String = Convert.ToChar(3).ToString
            Dim CR As String = Convert.ToChar(13).ToString

            Dim IP As String = My.Settings.CONFIG_KSCAT_IP
            Dim PORT As Integer = My.Settings.CONFIG_KSCAT_PORT

            requestString = ""

            ' "S2" followed by "R" forms the entire query body, with no FS block or amounts.
            requestString &= "S2"

            requestString &= "R"

            requestString &= ETX

            ' n-1 : CR 1byte
            requestString &= CR

            ' 전문헤더 추가 (전문길이, 4 Byte)
            requestString = String.Format("{0:0000}", requestString.Length) & requestString

            ' STX 추가
            requestString = STX & requestString

            ' Unlike in fnKsNetReq, STX is prefixed after the length, so it is not counted. "S2R"
            ' plus ETX and CR gives "0005".
            resLength = ReqAppr(responseBuffer, IP, PORT, requestString, requestString.Length, 0)

            If resLength > 0 Then
                '포트번호
                If myEncode.GetString(responseBuffer, 7, 4).Trim = "0000" Then
                    ' Byte 12 holds two port characters and byte 14 holds six speed characters,
                    ' both trimmed of spaces.
                    strComPort = myEncode.GetString(responseBuffer, 12, 2).Trim
                    strComSpeed = myEncode.GetString(responseBuffer, 14, 6).Trim
                End If
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:fnGetKsCatPort", ex)
        End Try
        If strComPort.Length = 0 Then strComPort = "0"
        If strComSpeed.Length = 0 Then strComSpeed = "0"

        Return strComPort & ":" & strComSpeed

    End Function

    ''' <summary>
    ''' Gets the next telegram number from the database, or 0 when the call fails.
    ''' </summary>
    Public Function fnGetKsNetCount() As Integer
        fnGetKsNetCount = 0
        Try
            fnGetKsNetCount = fnGetExecProcScalar(SV_MAIN, "CS_KSCAT_SELECT_COUNT",
                      New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:fnGetKsNetCount", ex)
        End Try
    End Function

    ''' <summary>
    ''' Loads the coupon rules for the logged-in user. When no row is found, automatic coupons are
    ''' turned off.
    ''' </summary>
    Private Sub sbUpdateInfo_PrintConfig()
        Try
            Dim tblMain As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_USER_PRINT_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If tblMain.Rows.Count > 0 Then
                For Each drRow As DataRow In tblMain.Rows
                    blnReceiptAutoCouponTF = drRow.Item("ReceiptAutoCouponTF")
                    intReceiptCouponCase = drRow.Item("ReceiptCouponCase")
                    intReceiptCouponCaseValue = drRow.Item("ReceiptCouponCaseValue")

                    ' A positive rate stores the rate and its cap. Otherwise the fixed discount is
                    ' stored, so only one kind is set from a given row.
                    If drRow.Item("CouponSaleRate") > 0 Then
                        intCouponSaleRate = drRow.Item("CouponSaleRate")
                        intCouponMaxSalePrice = drRow.Item("CouponMaxSalePrice")
                    Else
                        intCouponSalePrice = drRow.Item("CouponSalePrice")
                    End If

                    intCouponMinPayPrice = drRow.Item("CouponMinPayPrice")
                    intCouponLimitDate = drRow.Item("CouponLimitDate")
                Next
            Else
                blnReceiptAutoCouponTF = False
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:sbUpdateInfo_PrintConfig", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the shop header texts and print switches. When no row is found, the previous values
    ''' remain, and the signature type stays "X" by default.
    ''' </summary>
    Private Sub sbUpdateInfo_Company()
        Try
            Dim tblMain As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_USER_KSCAT_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If tblMain.Rows.Count > 0 Then
                For Each drRow As DataRow In tblMain.Rows
                    strKsComTitle = drRow.Item("KsComTitle").ToString
                    strKsComName = drRow.Item("KsComName").ToString
                    strKsComNum = drRow.Item("KsComNum").ToString
                    strKsComTel = drRow.Item("KsComTel").ToString
                    strKsComAddr = drRow.Item("KsComAddr").ToString
                    KsPrintRefundMent = drRow.Item("KsPrintRefundMent").ToString
                    KsPrintReceiptMent = drRow.Item("KsPrintReceiptMent").ToString

                    ' These columns are assigned directly, without null handling, so a null value
                    ' raises an error here, and fnErrorReport is called for it.
                    blnKsPrintComTF = drRow.Item("KsPrintComTF")
                    blnKsPrintMemberTF = drRow.Item("KsPrintMemberTF")
                    blnKsPrintPayServiceTF = drRow.Item("KsPrintPayServiceTF")
                    blnKsPrintPointTF = drRow.Item("KsPrintPointTF")
                    blnKsPrintBarCodeTF = drRow.Item("KsPrintBarCodeTF")
                    intKsPrintBarCodeType = drRow.Item("KsPrintBarCodeType")
                    strKsSignType = drRow.Item("KsSignType").ToString
                Next
            End If
        Catch ex As Exception
            fnErrorReport("PrintReceipt:sbUpdateInfo_Company", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the member's number, name, points, mobile and card number for the current key. When no
    ''' row matches, the fields are reset, so a stale member never appears on the receipt.
    ''' </summary>
    Private Sub sbUpdateInfo_Member()
        Try
            Dim tblMain As DataTable = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlParameter("@MemberKey", intMemberKey))

            If tblMain.Rows.Count > 0 Then
                For Each drRow As DataRow In tblMain.Rows
                    strMemberNo = drRow.Item("MemberNo").ToString
                    strMemberName = drRow.Item("MemberName").ToString
                    ' The point value goes through a string conversion, so a non-numeric stored
                    ' value raises an error here, which is then reported.
                    intMemberPoint = drRow.Item("MemberPoint").ToString
                    strMemberMobile = drRow.Item("Mobile1").ToString
                    strCardNumber = drRow.Item("CardNumber").ToString
                Next
            Else
                strMemberNo = ""
                strMemberName = ""
                intMemberPoint = 0
                strMemberMobile = ""
                strCardNumber = ""
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_KSNET:sbUpdateInfo_Member", ex)
        End Try
    End Sub

#End Region

End Class
