' Stand-in for RcUserLib of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: the AES scheme and URL encoding that DBREQ's protocol and stubs/CrmServer
' share, number/date/phone formatting, validation, hashing, images, web requests and the default
' browser. Each helper does its real work here.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text

Namespace RiverControl
    Public Module RcUserLib

        ' AES-256-CBC with PKCS7 padding: the key is SHA-256 of the key text, the IV is MD5 of it;
        ' the cipher text travels as Base64.
        Private Function fnGetAes(strKey As String) As Aes
            Dim objAes As Aes = Aes.Create()
            Using sha As SHA256 = SHA256.Create(), md5 As MD5 = MD5.Create()
                objAes.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(strKey))
                objAes.IV = md5.ComputeHash(Encoding.UTF8.GetBytes(strKey))
            End Using
            objAes.Mode = CipherMode.CBC
            objAes.Padding = PaddingMode.PKCS7
            Return objAes
        End Function

        Public Function fnGetEncryptAES(strText As String, strKey As String) As String
            Using objAes As Aes = fnGetAes(strKey), enc As ICryptoTransform = objAes.CreateEncryptor()
                Dim bytText As Byte() = Encoding.UTF8.GetBytes(If(strText, ""))
                Return Convert.ToBase64String(enc.TransformFinalBlock(bytText, 0, bytText.Length))
            End Using
        End Function

        ''' <summary>A text that doesn't decrypt under this key (saved under another) reads as "".</summary>
        Public Function fnGetDecryptAES(strText As String, strKey As String) As String
            Using objAes As Aes = fnGetAes(strKey), dec As ICryptoTransform = objAes.CreateDecryptor()
                Dim bytText As Byte() = Convert.FromBase64String(strText)
                Try
                    Return Encoding.UTF8.GetString(dec.TransformFinalBlock(bytText, 0, bytText.Length))
                Catch ex As CryptographicException
                    Return ""
                End Try
            End Using
        End Function

        Public Function fnGetUrlEncodeUtf8(strText As String) As String
            Return Uri.EscapeDataString(If(strText, ""))
        End Function

        ' ---- numbers ----

        Private Function fnToDecimal(objValue As Object, ByRef decValue As Decimal) As Boolean
            If objValue Is Nothing OrElse IsDBNull(objValue) Then Return False
            If TypeOf objValue Is String Then
                Return Decimal.TryParse(CStr(objValue).Replace(",", "").Trim, NumberStyles.Number, CultureInfo.InvariantCulture, decValue)
            End If
            Try
                decValue = Convert.ToDecimal(objValue, CultureInfo.InvariantCulture)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>A number with thousands separators ("1234567" -> "1,234,567"); an empty value gives "0", text that is no number comes back as it is.</summary>
        Public Function fnFormatComma(objValue As Object) As String
            If objValue Is Nothing OrElse IsDBNull(objValue) OrElse objValue.ToString.Trim.Length = 0 Then Return "0"
            Dim decValue As Decimal
            If Not fnToDecimal(objValue, decValue) Then Return objValue.ToString
            Return decValue.ToString("#,##0.####", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The whole number in a formatted text ("1,234원" -> 1234, "-5,000" -> -5000); 0 when there is none.</summary>
        Public Function fnFormatInteger(objValue As Object) As Long
            If objValue Is Nothing OrElse IsDBNull(objValue) Then Return 0
            Dim sb As New StringBuilder
            For Each ch As Char In objValue.ToString
                If Char.IsDigit(ch) Then
                    sb.Append(ch)
                ElseIf ch = "."c Then
                    Exit For
                ElseIf ch = "-"c AndAlso sb.Length = 0 Then
                    sb.Append(ch)
                End If
            Next
            Dim lngValue As Long
            If Long.TryParse(sb.ToString, lngValue) Then Return lngValue
            Return 0
        End Function

        ' ---- dates and times ----

        Private Function fnToDate(objValue As Object, ByRef dtValue As Date) As Boolean
            If objValue Is Nothing OrElse IsDBNull(objValue) Then Return False
            If TypeOf objValue Is Date Then dtValue = CDate(objValue) : Return True
            Dim strValue As String = objValue.ToString.Trim
            If strValue.Length = 8 AndAlso IsNumeric(strValue) Then
                Return Date.TryParseExact(strValue, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, dtValue)
            End If
            If strValue.Length = 14 AndAlso IsNumeric(strValue) Then
                Return Date.TryParseExact(strValue, "yyyyMMddHHmmss", CultureInfo.InvariantCulture, DateTimeStyles.None, dtValue)
            End If
            Return Date.TryParse(strValue, dtValue)
        End Function

        ''' <summary>"yyyy-MM-dd"; "" when there is no date.</summary>
        Public Function fnFormatDate(objValue As Object) As String
            Dim dtValue As Date
            If Not fnToDate(objValue, dtValue) Then Return If(objValue Is Nothing OrElse IsDBNull(objValue), "", objValue.ToString)
            Return dtValue.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The date in the format given ("yyyy-MM-dd HH:mm" by default); "" when there is no date.</summary>
        Public Function fnFormatDateTime(objValue As Object, Optional strFormat As String = "yyyy-MM-dd HH:mm") As String
            Dim dtValue As Date
            If Not fnToDate(objValue, dtValue) Then Return If(objValue Is Nothing OrElse IsDBNull(objValue), "", objValue.ToString)
            Return dtValue.ToString(strFormat)
        End Function

        ''' <summary>"HH:mm" for a date; a digit-only time ("HHmmss" or "HHmm") gets its colons.</summary>
        Public Function fnFormatTime(objValue As Object) As String
            If objValue Is Nothing OrElse IsDBNull(objValue) Then Return ""
            If Not TypeOf objValue Is Date Then
                Dim strValue As String = objValue.ToString.Trim
                If IsNumeric(strValue) AndAlso strValue.IndexOf("."c) < 0 Then
                    If strValue.Length = 6 Then Return strValue.Substring(0, 2) & ":" & strValue.Substring(2, 2) & ":" & strValue.Substring(4, 2)
                    If strValue.Length = 4 Then Return strValue.Substring(0, 2) & ":" & strValue.Substring(2, 2)
                End If
            End If
            Dim dtValue As Date
            If Not fnToDate(objValue, dtValue) Then Return objValue.ToString
            Return dtValue.ToString("HH:mm", CultureInfo.InvariantCulture)
        End Function

        Private ReadOnly arrWeekday As String() = {"일", "월", "화", "수", "목", "금", "토"}

        ''' <summary>The Korean day of the week of a date ("월" for a Monday); "" when there is no date.</summary>
        Public Function fnFormatWeekday(objValue As Object) As String
            Dim dtValue As Date
            If Not fnToDate(objValue, dtValue) Then Return ""
            Return arrWeekday(dtValue.DayOfWeek)
        End Function

        ''' <summary>The colour a day is shown in: Sunday (or a holiday) red, Saturday blue, other days black.</summary>
        Public Function fnFormatWeekdayColor(objValue As Object, Optional blnHolidayTF As Boolean = False) As Color
            Dim dtValue As Date
            If Not fnToDate(objValue, dtValue) Then Return Color.Black
            If blnHolidayTF OrElse dtValue.DayOfWeek = DayOfWeek.Sunday Then Return Color.Red
            If dtValue.DayOfWeek = DayOfWeek.Saturday Then Return Color.Blue
            Return Color.Black
        End Function

        Private Function fnToInt(objValue As Object) As Integer
            If objValue Is Nothing OrElse IsDBNull(objValue) OrElse Not IsNumeric(objValue) Then Return 0
            Return CInt(objValue)
        End Function

        ''' <summary>
        ''' A birthday or anniversary: "yyyy-MM-dd", "MM-dd" when the year is 0, "" when month or
        ''' day is 0; a lunar date is marked "(음)".
        ''' </summary>
        Public Function fnFormatBirthday(objYear As Object, objMonth As Object, objDay As Object, Optional objLunarTF As Object = False) As String
            Dim intYear As Integer = fnToInt(objYear), intMonth As Integer = fnToInt(objMonth), intDay As Integer = fnToInt(objDay)
            If intMonth <= 0 OrElse intDay <= 0 Then Return ""
            Dim strDate As String = intMonth.ToString("00") & "-" & intDay.ToString("00")
            If intYear > 0 Then strDate = intYear.ToString("0000") & "-" & strDate
            Dim blnLunarTF As Boolean = False
            If objLunarTF IsNot Nothing AndAlso Not IsDBNull(objLunarTF) Then blnLunarTF = CBool(objLunarTF)
            If blnLunarTF Then strDate &= " (음)"
            Return strDate
        End Function

        ''' <summary>
        ''' The age on today's date: with blnKoreanAgeTF the Korean count (this year - birth year + 1,
        ''' needs only the year), else full years (needs year, month and day). "" when what it needs
        ''' is missing.
        ''' </summary>
        Public Function fnCalcAge(objYear As Object, objMonth As Object, objDay As Object, Optional blnKoreanAgeTF As Boolean = False) As String
            Dim intYear As Integer = fnToInt(objYear), intMonth As Integer = fnToInt(objMonth), intDay As Integer = fnToInt(objDay)
            Dim dtToday As Date = Date.Today
            If intYear <= 0 OrElse intYear > dtToday.Year Then Return ""
            If blnKoreanAgeTF Then Return (dtToday.Year - intYear + 1).ToString
            If intMonth <= 0 OrElse intDay <= 0 OrElse intMonth > 12 Then Return ""
            Dim intAge As Integer = dtToday.Year - intYear
            If dtToday.Month < intMonth OrElse (dtToday.Month = intMonth AndAlso dtToday.Day < intDay) Then intAge -= 1
            Return Math.Max(intAge, 0).ToString
        End Function

        ' ---- text ----

        ''' <summary>The text with strSpace between its characters ("홍길동", " " -> "홍 길 동").</summary>
        Public Function fnFormatSpaceAdd(objText As Object, Optional strSpace As String = " ") As String
            If objText Is Nothing OrElse IsDBNull(objText) Then Return ""
            Return String.Join(strSpace, objText.ToString.ToCharArray.Select(Function(c) c.ToString))
        End Function

        ''' <summary>"#RRGGBB" of an ARGB value.</summary>
        Public Function fnFormatHtmlColor(intArgb As Integer) As String
            Dim clr As Color = Color.FromArgb(intArgb)
            Return "#" & clr.R.ToString("X2") & clr.G.ToString("X2") & clr.B.ToString("X2")
        End Function

        ''' <summary>
        ''' A Korean phone number with its dashes (010-1234-5678, 02-123-4567, 031-123-4567,
        ''' 1588-1234); with blnMaskTF the middle part is hidden (010-****-5678). Anything else comes
        ''' back as it is.
        ''' </summary>
        Public Function fnFormatPhoneNumber(objNumber As Object, Optional blnMaskTF As Boolean = False) As String
            If objNumber Is Nothing OrElse IsDBNull(objNumber) Then Return ""
            Dim strNumber As String = objNumber.ToString.Trim
            Dim strDigits As String = New String(strNumber.Where(Function(c) Char.IsDigit(c)).ToArray)
            If strDigits.Length = 0 OrElse strDigits.Length <> strNumber.Replace("-", "").Replace(" ", "").Length Then Return strNumber

            Dim strHead As String, strMiddle As String, strTail As String
            Dim n As Integer = strDigits.Length
            If n = 8 AndAlso Not strDigits.StartsWith("0") Then
                strHead = "" : strMiddle = strDigits.Substring(0, 4) : strTail = strDigits.Substring(4)
                Return If(blnMaskTF, "****", strMiddle) & "-" & strTail
            ElseIf strDigits.StartsWith("02") AndAlso (n = 9 OrElse n = 10) Then
                strHead = "02"
            ElseIf strDigits.StartsWith("0") AndAlso (n = 10 OrElse n = 11) Then
                strHead = strDigits.Substring(0, 3)
            ElseIf strDigits.StartsWith("0") AndAlso n = 12 Then
                strHead = strDigits.Substring(0, 4)
            Else
                Return strNumber
            End If
            strTail = strDigits.Substring(n - 4)
            strMiddle = strDigits.Substring(strHead.Length, n - 4 - strHead.Length)
            If blnMaskTF Then strMiddle = New String("*"c, strMiddle.Length)
            Return strHead & "-" & strMiddle & "-" & strTail
        End Function

        ''' <summary>True for a Korean phone number: 0 and 8 to 11 more digits, dashes allowed.</summary>
        Public Function fnValidPhoneNumber(strNumber As String) As Boolean
            If strNumber Is Nothing Then Return False
            Dim strDigits As String = strNumber.Replace("-", "").Trim
            If strDigits.Length < 9 OrElse strDigits.Length > 12 Then Return False
            Return strDigits.StartsWith("0") AndAlso strDigits.All(Function(c) c >= "0"c AndAlso c <= "9"c)
        End Function

        ''' <summary>True when the text holds only English letters and digits (no special character).</summary>
        Public Function fnValidSpCharTF(strText As String) As Boolean
            If strText Is Nothing Then Return True
            Return strText.All(Function(c) (c >= "a"c AndAlso c <= "z"c) OrElse (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "0"c AndAlso c <= "9"c))
        End Function

        ''' <summary>The MD5 of the text's UTF-8 bytes, as 32 lower-case hex digits.</summary>
        Public Function fnGetMD5(strText As String) As String
            Using md5 As MD5 = MD5.Create()
                Dim bytHash As Byte() = md5.ComputeHash(Encoding.UTF8.GetBytes(If(strText, "")))
                Return String.Concat(bytHash.Select(Function(b) b.ToString("x2")))
            End Using
        End Function

        ''' <summary>A random code of the given length: digits only with blnNumberTF, else capital letters and digits.</summary>
        Public Function fnGetRandomString(intLength As Integer, Optional blnNumberTF As Boolean = False) As String
            Const strNumbers As String = "0123456789"
            Const strChars As String = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789"
            Dim strSource As String = If(blnNumberTF, strNumbers, strChars)
            Dim bytRandom(Math.Max(intLength, 0) * 4 - 1) As Byte
            Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
                rng.GetBytes(bytRandom)
            End Using
            Dim sb As New StringBuilder
            For i As Integer = 0 To intLength - 1
                sb.Append(strSource(CInt(BitConverter.ToUInt32(bytRandom, i * 4) Mod CUInt(strSource.Length))))
            Next
            Return sb.ToString
        End Function

        ' ---- images ----

        ''' <summary>
        ''' The image (or the image file) scaled so that its longer side is at most intMaxSize,
        ''' keeping its proportions; a smaller image is copied as it is.
        ''' </summary>
        Public Function fnResizeImage(objImage As Object, intMaxSize As Integer) As Image
            Dim imgSource As Image
            Dim blnOwnTF As Boolean = False
            If TypeOf objImage Is Image Then
                imgSource = DirectCast(objImage, Image)
            Else
                ' Read through a stream copy so that the file is not kept open.
                imgSource = Image.FromStream(New MemoryStream(File.ReadAllBytes(objImage.ToString)))
                blnOwnTF = True
            End If
            Try
                Dim dblRate As Double = Math.Min(1.0, intMaxSize / CDbl(Math.Max(imgSource.Width, imgSource.Height)))
                Dim intWidth As Integer = Math.Max(1, CInt(Math.Round(imgSource.Width * dblRate)))
                Dim intHeight As Integer = Math.Max(1, CInt(Math.Round(imgSource.Height * dblRate)))
                Dim bmp As New Bitmap(intWidth, intHeight)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.InterpolationMode = InterpolationMode.HighQualityBicubic
                    g.DrawImage(imgSource, 0, 0, intWidth, intHeight)
                End Using
                Return bmp
            Finally
                If blnOwnTF Then imgSource.Dispose()
            End Try
        End Function

        ''' <summary>The image as bytes to store in the database (its own format, PNG when it has none).</summary>
        Public Function fnConvertImageToDBByte(img As Image) As Byte()
            If img Is Nothing Then Return Nothing
            Using ms As New MemoryStream
                Dim fmt As ImageFormat = img.RawFormat
                If fmt Is Nothing OrElse fmt.Guid = ImageFormat.MemoryBmp.Guid Then fmt = ImageFormat.Png
                Try
                    img.Save(ms, fmt)
                Catch ex As Exception
                    ms.SetLength(0)
                    img.Save(ms, ImageFormat.Png)
                End Try
                Return ms.ToArray
            End Using
        End Function

        ''' <summary>The image stored as bytes in the database; Nothing when there are none.</summary>
        Public Function fnConvertDBByteToImage(objBytes As Object) As Image
            If objBytes Is Nothing OrElse IsDBNull(objBytes) Then Return Nothing
            Dim bytImage As Byte() = TryCast(objBytes, Byte())
            If bytImage Is Nothing OrElse bytImage.Length = 0 Then Return Nothing
            Return Image.FromStream(New MemoryStream(bytImage))
        End Function

        ''' <summary>A copy of the image drawn with the given opacity (0 = clear, 1 = as it is).</summary>
        Public Function fnGetImageOpacity(img As Image, sngOpacity As Single) As Image
            If img Is Nothing Then Return Nothing
            Dim bmp As New Bitmap(img.Width, img.Height)
            Using g As Graphics = Graphics.FromImage(bmp), attr As New ImageAttributes
                Dim matrix As New ColorMatrix With {.Matrix33 = Math.Max(0.0F, Math.Min(1.0F, sngOpacity))}
                attr.SetColorMatrix(matrix, ColorMatrixFlag.Default, ColorAdjustType.Bitmap)
                g.DrawImage(img, New Rectangle(0, 0, img.Width, img.Height), 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, attr)
            End Using
            Return bmp
        End Function

        ''' <summary>The image at a web address; Nothing when it can't be had.</summary>
        Public Function fnGetUrlImage(strUrl As String) As Image
            Try
                Dim req As HttpWebRequest = DirectCast(WebRequest.Create(strUrl), HttpWebRequest)
                req.Timeout = 10000
                Using resp As WebResponse = req.GetResponse(), stream As Stream = resp.GetResponseStream(), ms As New MemoryStream
                    stream.CopyTo(ms)
                    ms.Position = 0
                    Return New Bitmap(Image.FromStream(ms))
                End Using
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ' ---- web ----

        ''' <summary>
        ''' Sends a web request (GET, or POST with strData as the body) and answers the response
        ''' text in the encoding named; "" when the request fails.
        ''' </summary>
        Public Function fnHttpWebReq(strUrl As String, strData As String, Optional strMethod As String = "GET", Optional strEncoding As String = "UTF-8", Optional strContentType As String = "") As String
            Try
                Dim enc As Encoding = Encoding.GetEncoding(If(String.IsNullOrEmpty(strEncoding), "UTF-8", strEncoding))
                Dim req As HttpWebRequest = DirectCast(WebRequest.Create(strUrl), HttpWebRequest)
                req.Method = If(String.IsNullOrEmpty(strMethod), "GET", strMethod.ToUpperInvariant)
                req.Timeout = 15000
                If req.Method <> "GET" Then
                    Dim bytData As Byte() = enc.GetBytes(If(strData, ""))
                    req.ContentType = If(String.IsNullOrEmpty(strContentType), "application/x-www-form-urlencoded", strContentType)
                    req.ContentLength = bytData.Length
                    Using s As Stream = req.GetRequestStream()
                        s.Write(bytData, 0, bytData.Length)
                    End Using
                End If
                Using resp As WebResponse = req.GetResponse(), sr As New StreamReader(resp.GetResponseStream(), enc)
                    Return sr.ReadToEnd
                End Using
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ''' <summary>Opens the address in the default browser.</summary>
        Public Sub fnShowWebPage(strUrl As String)
            If String.IsNullOrEmpty(strUrl) Then Exit Sub
            Try
                Process.Start(New ProcessStartInfo(strUrl) With {.UseShellExecute = True})
            Catch ex As Exception
                Try
                    Process.Start("xdg-open", """" & strUrl & """")
                Catch
                End Try
            End Try
        End Sub

        ''' <summary>Opens a map search for the address in the default browser.</summary>
        Public Sub fnShowWebMap(strAddress As String)
            If String.IsNullOrEmpty(strAddress) Then Exit Sub
            fnShowWebPage("https://www.openstreetmap.org/search?query=" & fnGetUrlEncodeUtf8(strAddress))
        End Sub

        ''' <summary>This machine's IPv4 address on its network (the first interface that is up), else 127.0.0.1.</summary>
        Public Function fnGetIpAddressLocal() As String
            Try
                For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                    If nic.OperationalStatus <> OperationalStatus.Up OrElse nic.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
                    For Each addr As UnicastIPAddressInformation In nic.GetIPProperties().UnicastAddresses
                        If addr.Address.AddressFamily = AddressFamily.InterNetwork AndAlso Not IPAddress.IsLoopback(addr.Address) Then Return addr.Address.ToString
                    Next
                Next
            Catch ex As Exception
            End Try
            Return "127.0.0.1"
        End Function

        ''' <summary>The address this PC is seen under: with no outside service to ask, its own network address.</summary>
        Public Function fnGetIpAddress() As String
            Return fnGetIpAddressLocal()
        End Function

        ''' <summary>Where an address is (an outside look-up service): none is reachable here, so "".</summary>
        Public Function fnGetIpAddressInfo(strIp As String) As String
            Return ""
        End Function

        ''' <summary>
        ''' Where the ActiveX control whose ProgId starts with strName lives, "" when it is not
        ''' installed. There is no COM registry here: a loaded library that holds a class of that
        ''' name (a device stand-in) counts as installed.
        ''' </summary>
        Public Function fnOcxTF(strName As String) As String
            If String.IsNullOrEmpty(strName) Then Return ""
            For Each asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If asm.IsDynamic Then Continue For
                Dim arrTypes As Type()
                Try
                    arrTypes = asm.GetExportedTypes()
                Catch ex As Exception
                    Continue For
                End Try
                For Each t As Type In arrTypes
                    If t.FullName IsNot Nothing AndAlso (t.FullName.StartsWith(strName, StringComparison.OrdinalIgnoreCase) OrElse t.Name.StartsWith(strName, StringComparison.OrdinalIgnoreCase)) Then Return asm.Location
                Next
            Next
            Return ""
        End Function

    End Module
End Namespace
