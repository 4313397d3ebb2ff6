' Renders a stored print-form layout, either through a print preview job or as an A4-sized JPEG
' image, and fills its text boxes, images and barcodes from member, payment, counsel, reservation
' and product records. The constructor loads the form header, its item rows and each record table
' whose key is above zero; drawing later reads only those cached tables. PrintPage is the single
' renderer: the print-page event handler and the fax export both call it, and it asks
' fnGetMemberInfo, fnGetProductInfo and fnGetCounselInfo for each field's text. The constructor
' must finish loading before either output path runs.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports RiverControl

Public Class PrintForm
    '스키마, 정보
    Dim dt As DataTable
    ''' <summary>
    ''' One row per box on the form, read in order by PrintPage; later rows draw over earlier ones
    ''' where boxes overlap.
    ''' </summary>
    Dim dtItem As DataTable
    ''' <summary>
    ''' The record tables from here down stay Nothing unless the matching key passed to the
    ''' constructor is above zero, so every reader checks that key before touching a table.
    ''' </summary>
    Dim dtMember As DataTable
    Dim dtPayment As DataTable
    Dim dtCounsel As DataTable
    Dim dtCounselAnswer As DataTable
    Dim dtReserve As DataTable
    Dim dtProduct As DataTable
    Dim intFormKey As Integer = 0
    ''' <summary>
    ''' A value of 1 prints on a normal page with the stored orientation; any other value, including
    ''' 0 when no header row was found, takes the label branch in sbPrintDocument.
    ''' </summary>
    Dim intFormDiv As Integer = 0
    ''' <summary>
    ''' Width and height in millimetres, used only in the label branch to build a custom paper size.
    ''' </summary>
    Dim intFormWidth As Integer = 0
    Dim intFormHeight As Integer = 0
    Dim intMemberKey As Integer = 0
    Dim intPaymentKey As Integer = 0
    Dim intCounselKey As Integer = 0
    Dim intReserveKey As Integer = 0
    Dim intProductKey As Integer = 0
    ''' <summary>
    ''' Pages already produced in the current print run; pd_PrintPage resets it to 0 when the run
    ''' ends.
    ''' </summary>
    Dim intCurrentCount As Integer = 0
    ''' <summary>
    ''' Number of identical pages to print; 0 means a single page.
    ''' </summary>
    Dim intLabelCount As Integer = 0
    Dim strFormName As String = ""
    Dim blnFormLandscape As Boolean = False

    ''' <summary>
    ''' Multiplies every item position and size in PrintPage; at 1 the stored values are used
    ''' unchanged.
    ''' </summary>
    Dim sngPrintRate As Single = 1

    ''' <summary>
    ''' Caches everything PrintPage needs so that rendering itself does not query the database; only
    ''' keys above zero trigger their query.
    ''' </summary>
    Public Sub New(FormKey As Integer, Optional MemberKey As Integer = 0, Optional PaymentKey As Integer = 0, Optional CounselKey As Integer = 0, Optional ReserveKey As Integer = 0, Optional ProductKey As Integer = 0, Optional LabelCount As Integer = 0)
        intFormKey = FormKey
        intMemberKey = MemberKey
        intPaymentKey = PaymentKey
        intCounselKey = CounselKey
        intReserveKey = ReserveKey
        intProductKey = ProductKey
        intLabelCount = LabelCount

        Try
            ' If this returns no rows the header fields keep their defaults (FormDiv 0, size 0 by
            ' 0), so printing goes through the label branch.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@Formkey", intFormKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intFormDiv = dr("FormDiv")
                    strFormName = dr("FormName").ToString
                    blnFormLandscape = dr("FormLandscape")
                    intFormWidth = dr("FormWidth")
                    intFormHeight = dr("FormHeight")
                Next
            End If

            ' The item table is loaded for every form key; PrintPage iterates it without a null
            ' check.
            dtItem = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_ITEM_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@FormKey", intFormKey))

            If MemberKey > 0 Then
                dtMember = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_MEMBERITEM_SELECT_MEMBER", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            End If

            If PaymentKey > 0 Then
                dtPayment = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_MEMBERITEM_SELECT_PAYMENT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PaymentKey", intPaymentKey))
            End If

            If CounselKey > 0 Then
                dtCounsel = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_MEMBERITEM_SELECT_COUNSEL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@CounselKey", intCounselKey))
                ' Counsel answers are loaded alongside the counsel record because fnGetCounselInfo
                ' looks answers up by question key in this table.
                dtCounselAnswer = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_MEMBERITEM_SELECT_COUNSEL_ANSWER", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@CounselKey", intCounselKey))
            End If

            If ReserveKey > 0 Then
                dtReserve = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_MEMBERITEM_SELECT_RESERVE", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ReserveKey", intReserveKey))
            End If

            If ProductKey > 0 Then
                dtProduct = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@ProductKey", intProductKey))
            End If

        Catch ex As Exception
            ' A failure here is reported and the object is still built; any table not yet loaded
            ' stays Nothing.
            fnErrorReport("PrintForm:New", ex)
        End Try
    End Sub

    Public Overloads Sub sbPrintDocument()
        ' Passing Nothing keeps the printer settings the new PrintDocument starts with.
        sbPrintDocument(Nothing)
    End Sub

    Public Overloads Sub sbPrintDocument(ps As Printing.PrinterSettings)
        Try
            Dim pd As New Printing.PrintDocument
            AddHandler pd.PrintPage, New Printing.PrintPageEventHandler(AddressOf pd_PrintPage)

            Dim ppv As New PrintPreviewDialog
            pd.DocumentName = "폼 출력"

            ' Page forms use the stored orientation; label forms are always portrait with a custom
            ' paper size.
            If intFormDiv = 1 Then
                pd.DefaultPageSettings.Landscape = blnFormLandscape
            Else
                pd.DefaultPageSettings.Landscape = False
                ' PaperSize takes hundredths of an inch, so millimetres are divided by 0.254: a
                ' 100 mm by 50 mm label gives 393.7 and 196.85, converted to whole numbers of
                ' about 394 and 197.
                pd.DefaultPageSettings.PaperSize = New Drawing.Printing.PaperSize("LABEL", intFormWidth / 0.254, intFormHeight / 0.254)
            End If

            ' Caller-supplied settings replace the document's printer settings only after the page
            ' settings above have been set on the document.
            If Not ps Is Nothing Then
                pd.PrinterSettings = ps
            End If

            ppv.ShowIcon = False
            ppv.Document = pd
            ppv.UseAntiAlias = True
            ppv.WindowState = FormWindowState.Maximized
            sbPreviewPrintButton(ppv)
            ' ShowDialog blocks until the preview closes; the preview raises PrintPage events to
            ' render itself, and printing from it raises them again.
            ppv.ShowDialog()
            ' Both the dialog and the document are disposed here, so each call builds a fresh
            ' print job.
            ppv.Dispose()
            pd.Dispose()

        Catch ex As Exception
            fnErrorReport("PrintForm:sbPrintDocument", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every page draws the same content; only the page count changes between calls.
    ''' </summary>
    Private Sub pd_PrintPage(sender As Object, ev As System.Drawing.Printing.PrintPageEventArgs)
        PrintPage(ev.Graphics)

        If intLabelCount = 0 Then
            ev.HasMorePages = False
        Else
            ' With intLabelCount 3 the counter becomes 1 and 2 on the first two pages, requesting
            ' more pages, and 3 on the third, which ends the run.
            intCurrentCount += 1
            If intCurrentCount < intLabelCount Then
                ev.HasMorePages = True
            Else
                ev.HasMorePages = False
                ' Resetting lets the next rendering pass, such as printing after the preview has
                ' already rendered, produce the full count again.
                intCurrentCount = 0
            End If
        End If
    End Sub

    Public Sub sbPrintPageFax(strFileName As String)
        ' 1240 by 1754 pixels at 150 dpi is about 8.27 by 11.69 inches, an A4 portrait page; the
        ' form's own orientation and label size are not applied here.
        Dim bmp As New Bitmap(1240, 1754)
        bmp.SetResolution(150, 150)
        Dim g As Graphics = Graphics.FromImage(bmp)
        PrintPage(g)
        bmp.Save(strFileName, Imaging.ImageFormat.Jpeg)
        g.Dispose()
        bmp.Dispose()
    End Sub

    ''' <summary>
    ''' Draws every enabled item of the form onto any Graphics, so printer pages and the fax bitmap
    ''' share the same layout.
    ''' </summary>
    Public Sub PrintPage(g As Graphics)
        Try
            ' The returned rate scales every font size below.
            Dim sngFontRate As Single = fnPageMillimeter(g)
            g.Clear(Color.White)
            ' The rectangle is recomputed at the top of each item, so padding applied to one item
            ' never carries into the next.
            Dim r As Rectangle = Nothing
            Dim pen As Pen
            Dim ft As Font
            ' One StringFormat is shared by all items; an alignment code outside 1 to 3 leaves the
            ' previous item's alignment in place, and vertical alignment starts centred.
            Dim sf As New StringFormat
            sf.LineAlignment = StringAlignment.Center

            For Each drf As DataRow In dtItem.Rows
                ' Items with UseTF off are skipped entirely.
                If drf("UseTF") Then
                    ' Rectangle fields are integers, so each scaled value is rounded to a whole
                    ' unit when assigned.
                    r.X = drf("LocationX") * sngPrintRate
                    r.Y = drf("LocationY") * sngPrintRate
                    r.Width = drf("BoxWidth") * sngPrintRate
                    r.Height = drf("BoxHeight") * sngPrintRate

                    ' Item type 4 is a stored image and gets no background, border or text; it is
                    ' drawn in the block after this one.
                    If CInt(drf("ItemType")) <> 4 Then
                        ' A back colour of -1 means no fill; any other value is treated as an ARGB
                        ' integer.
                        If drf("BackColor") <> -1 Then
                            Using brBack As New SolidBrush(Color.FromArgb(drf("BackColor")))
                                g.FillRectangle(brBack, r)
                            End Using
                        End If

                        pen = New Pen(Color.FromArgb(drf("BorderColor")))

                        ' Codes 1 to 3 are solid lines of increasing width, 4 to 6 dotted or
                        ' dashed; any other code leaves the new pen's default solid line of width
                        ' 1.
                        Select Case CInt(drf("BorderStyle"))
                            Case 1
                                pen.DashStyle = Drawing2D.DashStyle.Solid
                                pen.Width = 0.1
                            Case 2
                                pen.DashStyle = Drawing2D.DashStyle.Solid
                                pen.Width = 0.4
                            Case 3
                                pen.DashStyle = Drawing2D.DashStyle.Solid
                                pen.Width = 0.8

                            Case 4
                                pen.DashStyle = Drawing2D.DashStyle.Dot
                                pen.Width = 0.1
                            Case 5
                                pen.DashStyle = Drawing2D.DashStyle.Dash
                                pen.Width = 0.1
                            Case 6
                                pen.DashStyle = Drawing2D.DashStyle.Dot
                                pen.Width = 0.4
                        End Select

                        ' Each side is switched on independently and drawn on the unpadded
                        ' rectangle, so borders stay on the box's outer edge.
                        If drf("BorderLeftTF") Then
                            g.DrawLine(pen, r.X, r.Y, r.X, r.Y + r.Height)
                        End If

                        If drf("BorderRightTF") Then
                            g.DrawLine(pen, r.X + r.Width, r.Y, r.X + r.Width, r.Y + r.Height)
                        End If

                        If drf("BorderTopTF") Then
                            g.DrawLine(pen, r.X, r.Y, r.X + r.Width, r.Y)
                        End If

                        If drf("BorderBottomTF") Then
                            g.DrawLine(pen, r.X, r.Y + r.Height, r.X + r.Width, r.Y + r.Height)
                        End If
                        pen.Dispose()

                        ' The stored font size is converted to an integer before scaling by the
                        ' page rate.
                        ft = New Font(drf("FontName").ToString, CInt(drf("FontSize")) * sngFontRate, CType(drf("FontStyle"), FontStyle))

                        Select Case CInt(drf("TextAlign"))
                            Case 1
                                sf.Alignment = StringAlignment.Near
                            Case 2
                                sf.Alignment = StringAlignment.Center
                            Case 3
                                sf.Alignment = StringAlignment.Far
                        End Select

                        Select Case CInt(drf("TextVAlign"))
                            Case 1
                                sf.LineAlignment = StringAlignment.Near
                            Case 2
                                sf.LineAlignment = StringAlignment.Center
                            Case 3
                                sf.LineAlignment = StringAlignment.Far
                        End Select

                        ' Padding shrinks the text area by 1 unit on every side: a box at X 10
                        ' with width 50 gives text at X 11 with width 48.
                        If drf("PaddingTF") Then
                            r.X = (drf("LocationX") + 1) * sngPrintRate
                            r.Y = (drf("LocationY") + 1) * sngPrintRate
                            r.Width = (drf("BoxWidth") - 2) * sngPrintRate
                            r.Height = (drf("BoxHeight") - 2) * sngPrintRate
                        End If

                        ' With no member key and no product key the form is shown as a template,
                        ' with field names in braces instead of data; counsel, payment or
                        ' reservation keys alone still land in this branch.
                        If intMemberKey = 0 And intProductKey = 0 Then
                            Select Case CInt(drf("ItemType"))
                                Case 1
                                    sbDrawText(g, drf("PrintItemName").ToString, ft, drf("TextColor"), r, sf)

                                Case 2
                                    sbDrawText(g, "{" & drf("MemberItemName").ToString & "}", ft, drf("TextColor"), r, sf)

                                Case 3
                                    sbDrawText(g, "{" & drf("QuesTitle").ToString & "}", ft, drf("TextColor"), r, sf)

                                Case 5
                                    sbDrawText(g, "{" & drf("ProductItemName").ToString & "}", ft, drf("TextColor"), r, sf)
                            End Select

                        Else

                            ' Data mode: each item type pulls its text from the cached record
                            ' tables.
                            Select Case CInt(drf("ItemType"))
                                Case 1
                                    sbDrawText(g, drf("PrintItemName").ToString, ft, drf("TextColor"), r, sf)

                                Case 2
                                    ' Member item 85 draws the member's photo and 86 the signature
                                    ' image, both fetched by URL from the login user key and
                                    ' member key; a missing image draws nothing.
                                    If CInt(drf("MemberItemKey")) = 85 Then  '이미지 (획득 사진)
                                        Dim img As Image =
                                            RcUserLib.fnGetUrlImage(fnFilesUrl("http://www.crm-files.example/Service/RenriLia/") & "member/" & VARS.VARS_LOGIN_USER_KEY & "/m_" & intMemberKey & ".jpg")
                                        If img IsNot Nothing Then
                                            g.DrawImage(img, r)
                                        End If
                                    ElseIf CInt(drf("MemberItemKey")) = 86 Then  '이미지 (서명 사진)
                                        ' Signature images sit in a subfolder chosen by the login
                                        ' user key modulo 10, so user key 1234 uses folder 4.
                                        Dim img As Image = RcUserLib.fnGetUrlImage(fnFilesUrl("http://www.crm-files.example/Service/RenriLia/") & "sign/" & (VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_USER_KEY & "/sign_" & intMemberKey & ".jpg")
                                        If img IsNot Nothing Then
                                            g.DrawImage(img, r)
                                        End If
                                    Else
                                        sbDrawText(g, fnGetMemberInfo(drf("MemberColumn").ToString), ft, drf("TextColor"), r, sf)
                                    End If

                                Case 3
                                    ' The item's CounselAnswerKey is passed in as the question key
                                    ' to look up the answer text.
                                    sbDrawText(g, fnGetCounselInfo(drf("CounselAnswerKey")), ft, drf("TextColor"), r, sf)

                                Case 5
                                    ' Product item 9 is drawn as a barcode image and only when the
                                    ' product has a non-empty barcode value; other product items
                                    ' are drawn as text.
                                    If CInt(drf("ProductItemKey")) = 9 Then
                                        '바코드
                                        If fnGetProductInfo("BarCode").ToString.Length > 0 Then
                                            Dim btc As New BarcodeLib.Barcode
                                            btc.Alignment = BarcodeLib.AlignmentPositions.CENTER
                                            btc.IncludeLabel = False

                                            ' Interleaved 2 of 5 encodes digits only. The bitmap
                                            ' is sized with the same mm-to-hundredths conversion,
                                            ' for example about 157 pixels for a 40 mm box, and is
                                            ' then scaled into the box.
                                            ' The symbology encodes digit pairs, so an odd digit
                                            ' count gets a leading zero.
                                            Dim strBarCode As String = fnGetProductInfo("BarCode").ToString
                                            If strBarCode.Length Mod 2 = 1 Then strBarCode = "0" & strBarCode
                                            Dim img As Image = btc.Encode(BarcodeLib.TYPE.Interleaved2of5,
                                                strBarCode,
                                                Color.Black, Color.White, drf("BoxWidth") / 0.254, drf("BoxHeight") / 0.254)

                                            If img IsNot Nothing Then
                                                g.DrawImage(img, r)
                                            End If
                                        End If
                                    Else
                                        sbDrawText(g, fnGetProductInfo(drf("ProductColumn").ToString), ft, drf("TextColor"), r, sf)
                                    End If

                            End Select
                        End If
                        ' A font is created for every non-image item and released here once that
                        ' item is drawn.
                        ft.Dispose()
                    End If

                    ' Stored images are drawn scaled into the item rectangle, and only when the
                    ' image column is not null.
                    If CInt(drf("ItemType")) = 4 Then
                        If drf("ItemImage") IsNot DBNull.Value Then
                            Dim b As Image = RcUserLib.fnConvertDBByteToImage(drf("ItemImage"))
                            If Not b Is Nothing Then
                                g.DrawImage(b, r)
                            End If
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' Any exception ends drawing for this page; items already drawn remain on it.
            fnErrorReport("PrintForm:pd_PrintPage", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns display text for a member-side column: a few computed values first, otherwise the
    ''' column from whichever cached record tables contain it, then column-specific formatting.
    ''' </summary>
    Public Function fnGetMemberInfo(strColumnName As String)
        Dim strResult As String = ""
        Try
            Select Case strColumnName
                Case "PrintDate"
                    strResult = Now.ToString("yyyy-MM-dd")
                Case "PrintTime"
                    strResult = Now.ToString("HH:mm")
                Case "LoginUser"
                    strResult = VARS.VARS_LOGIN_USER_NAME
                Case "LoginUserMobile"
                    strResult = RcUserLib.fnFormatPhoneNumber(VARS.VARS_LOGIN_USER_MOBILE)
                Case Else

                    ' Tables are checked in the order member, payment, counsel, reservation, so
                    ' when several contain the same column the last one checked wins.
                    If intMemberKey > 0 Then
                        If dtMember.Rows.Count > 0 Then
                            If dtMember.Columns.Contains(strColumnName) Then
                                strResult = dtMember.Rows(0)(strColumnName).ToString
                            End If
                        End If
                    End If

                    If intPaymentKey > 0 Then
                        If dtPayment.Rows.Count > 0 Then
                            If dtPayment.Columns.Contains(strColumnName) Then
                                strResult = dtPayment.Rows(0)(strColumnName).ToString
                            End If
                        End If
                    End If

                    If intCounselKey > 0 Then
                        If dtCounsel.Rows.Count > 0 Then
                            If dtCounsel.Columns.Contains(strColumnName) Then
                                strResult = dtCounsel.Rows(0)(strColumnName).ToString
                            End If
                        End If
                    End If

                    If intReserveKey > 0 Then
                        If dtReserve.Rows.Count > 0 Then
                            If dtReserve.Columns.Contains(strColumnName) Then
                                strResult = dtReserve.Rows(0)(strColumnName).ToString
                            End If
                        End If
                    End If

            End Select


            ' Formatting applies to the value from either branch above; columns not listed are
            ' returned as found, and a column found in no table gives an empty string.
            Select Case strColumnName
                Case "Gender"
                    ' The text is converted to Boolean, so "True" selects the first label; text
                    ' that is not a Boolean throws, and the catch returns the unformatted value.
                    strResult = IIf(strResult, "남", "여")

                Case "AgeRange"
                    ' -1 becomes empty, 0 becomes the infant label, and any other number gets a
                    ' suffix appended, so "30" becomes "30" followed by that suffix.
                    Select Case CInt(strResult)
                        Case -1
                            strResult = ""
                        Case 0
                            strResult = "영유아"
                        Case Else
                            strResult += "대"
                    End Select

                Case "Mobile1", "Mobile2"
                    ' Mobile numbers pass the menu's masking flag to the formatter; landline and
                    ' fax numbers are formatted without it.
                    strResult = RcUserLib.fnFormatPhoneNumber(strResult, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                Case "Tel", "Fax", "TelNum", "FaxNum"
                    strResult = RcUserLib.fnFormatPhoneNumber(strResult)
                Case "MemberPoint", "PayCount", "SalePrice", "UnPayPrice", "PayPrice", "PayPrice2", "PayPrice3"
                    strResult = RcUserLib.fnFormatComma(strResult)
                Case "RemainCount"
                    strResult = RcUserLib.fnFormatComma(strResult) & "회"
                Case "RemainTime"
                    strResult = RcUserLib.fnFormatComma(strResult) & "시간"
            End Select

            Return strResult

        Catch ex As Exception
            ' After an error the value is returned as it stood when the failure happened, possibly
            ' unformatted.
            fnErrorReport("PrintForm:fnGetMemberInfo", ex)
        End Try
        Return strResult
    End Function

    ''' <summary>
    ''' Same two-pass pattern as fnGetMemberInfo, but data columns come only from the cached product
    ''' table.
    ''' </summary>
    Public Function fnGetProductInfo(strColumnName As String)
        Dim strResult As String = ""
        Try
            Select Case strColumnName
                Case "PrintDate"
                    strResult = Now.ToString("yyyy-MM-dd")
                Case "PrintTime"
                    strResult = Now.ToString("HH:mm")
                Case "LoginUser"
                    strResult = VARS.VARS_LOGIN_USER_NAME
                Case "LoginUserMobile"
                    strResult = RcUserLib.fnFormatPhoneNumber(VARS.VARS_LOGIN_USER_MOBILE)
                Case Else
                    If intProductKey > 0 Then
                        If dtProduct.Rows.Count > 0 Then
                            If dtProduct.Columns.Contains(strColumnName) Then
                                strResult = dtProduct.Rows(0)(strColumnName).ToString
                            End If
                        End If
                    End If
            End Select

            Select Case strColumnName
                Case "TaxFreeTF"
                    ' As with Gender, "True" selects the first label and non-Boolean text falls to
                    ' the catch with the raw value.
                    strResult = IIf(strResult, "과세", "면세")
                Case "AgentTel", "AgentFax"
                    strResult = RcUserLib.fnFormatPhoneNumber(strResult)
                Case "ProductPriceIn", "ProductPrice"
                    strResult = RcUserLib.fnFormatComma(strResult)
            End Select

            Return strResult

        Catch ex As Exception
            fnErrorReport("PrintForm:fnGetProductInfo", ex)
        End Try
        Return strResult
    End Function

    ''' <summary>
    ''' Returns the answer text for one counsel question, or an empty string when no counsel record
    ''' was requested.
    ''' </summary>
    Public Function fnGetCounselInfo(intQuesKey As Integer)
        Dim strResult As String = ""
        If intCounselKey <= 0 Then Return strResult
        Try
            ' The DataTable filter takes the first matching answer row; no match makes the index
            ' fail, which is reported, and the empty string is returned.
            Dim strAnswerText = dtCounselAnswer.Select("QuesKey = " & intQuesKey)(0)("AnswerText").ToString
            strResult = strAnswerText

        Catch ex As Exception
            fnErrorReport("PrintForm:fnGetCounselInfo", ex)
        End Try
        Return strResult
    End Function

    ''' <summary>
    ''' The colour is stored as an ARGB integer; the brush lives only for this one string.
    ''' </summary>
    Private Sub sbDrawText(g As Graphics, strText As String, ft As Font, intColor As Integer, r As Rectangle, sf As StringFormat)
        Using br As New SolidBrush(Color.FromArgb(intColor))
            g.DrawString(strText, ft, br, r, sf)
        End Using
    End Sub
End Class
