' Stand-in for TranPrint and TranItem of the maker's RiverControl library (not served anywhere),
' written from their callers in src/: a trade statement (buyer, seller, item lines and totals)
' drawn with System.Drawing and printed through System.Drawing.Printing from a print preview.
' TranDocument draws it; frmTranReceiptPublish (Dialogs/) shows the same document.
Imports System.Drawing.Printing

Namespace RiverControl
    ''' <summary>One line of a trade statement.</summary>
    Public Class TranItem
        Public Property ProductDiv As String = ""
        Public Property ProductName As String = ""
        Public Property ProductOption As String = ""
        Public Property ProductStd As String = ""
        Public Property Count As String = ""
        Public Property PriceOne As Long
        Public Property PriceSum As Long
        Public Property PriceVat As Long
        Public Property PriceTotal As Long
        Public Property PriceSale As Long
        Public Property UnCollect As Long
        Public Property EtcMemo As String = ""

        ''' <summary>The line's total as a number.</summary>
        Public ReadOnly Property PriceTotalInt As Long
            Get
                Return PriceTotal
            End Get
        End Property
    End Class

    ''' <summary>What a trade statement shows, and how it is drawn.</summary>
    Friend Class TranDocument
        Public Title As String = "거래명세서"
        Public DocumentType As Integer
        Public SplitPrintTF As Boolean
        Public PrintItemAddrTF As Boolean = True
        Public PrintItemPayDateTF As Boolean = True
        Public PrintItemValidDateTF As Boolean = True
        Public PrintItemSellerBankTF As Boolean = True
        Public ContainVatTF As Boolean = True
        Public Watermark As Image

        Public BuyerNum As String = "", BuyerCompany As String = "", BuyerName As String = "", BuyerTel As String = ""
        Public BuyerAddr As String = "", BuyerFax As String = "", BuyerPayDate As String = "", BuyerValidDate As String = ""
        Public BuyerPayMessage As String = "", EtcMemo As String = ""
        Public SellerNum As String = "", SellerCompany As String = "", SellerOwner As String = "", SellerAddress As String = ""
        Public SellerType As String = "", SellerItem As String = "", SellerEmail As String = "", SellerTel As String = "", SellerBank As String = ""
        Public SellerDojang As Image
        Public ReadOnly Items As New List(Of TranItem)

        Private Shared Function Money(lng As Long) As String
            Return RcUserLib.fnFormatComma(lng)
        End Function

        ''' <summary>Draws the statement in rc; with SplitPrintTF two copies (supplier's and buyer's) share the area.</summary>
        Public Sub Draw(g As Graphics, rc As Rectangle)
            If SplitPrintTF Then
                Dim h As Integer = rc.Height \ 2
                DrawOne(g, New Rectangle(rc.Left, rc.Top, rc.Width, h - 10), "(공급받는자 보관용)")
                Using pen As New Pen(Color.Gray) With {.DashStyle = Drawing2D.DashStyle.Dash}
                    g.DrawLine(pen, rc.Left, rc.Top + h, rc.Right, rc.Top + h)
                End Using
                DrawOne(g, New Rectangle(rc.Left, rc.Top + h + 10, rc.Width, h - 10), "(공급자 보관용)")
            Else
                DrawOne(g, rc, "")
            End If
        End Sub

        Private Sub DrawOne(g As Graphics, rc As Rectangle, strCopy As String)
            If Watermark IsNot Nothing Then
                Dim sz As Integer = Math.Min(rc.Width, rc.Height) \ 2
                g.DrawImage(RcUserLib.fnGetImageOpacity(Watermark, 0.15F), rc.Left + (rc.Width - sz) \ 2, rc.Top + (rc.Height - sz) \ 2, sz, sz)
            End If
            Using fntTitle As New Font(FontFamily.GenericSansSerif, 15, FontStyle.Bold),
                  fnt As New Font(FontFamily.GenericSansSerif, 8),
                  fntBold As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Bold),
                  pen As New Pen(Color.Black, 0.5F),
                  sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}

                Dim lh As Single = fnt.GetHeight(g) + 5
                Dim y As Single = rc.Top
                Dim strTitle As String = If(String.IsNullOrEmpty(Title), "거래명세서", Title)
                Dim szTitle As SizeF = g.MeasureString(strTitle, fntTitle)
                g.DrawString(strTitle, fntTitle, Brushes.Black, rc.Left + (rc.Width - szTitle.Width) / 2, y)
                If strCopy.Length > 0 Then g.DrawString(strCopy, fnt, Brushes.DimGray, rc.Right - g.MeasureString(strCopy, fnt).Width, y + szTitle.Height - lh)
                y += szTitle.Height + 6

                ' Buyer on the left, seller on the right.
                Dim buyer As New List(Of String()) From {New String() {"상호", BuyerCompany}, New String() {"성명", BuyerName}, New String() {"등록번호", BuyerNum}, New String() {"연락처", BuyerTel}}
                If PrintItemAddrTF Then buyer.Add(New String() {"주소", BuyerAddr})
                If PrintItemPayDateTF Then buyer.Add(New String() {"거래일", BuyerPayDate})
                If PrintItemValidDateTF AndAlso BuyerValidDate.Length > 0 Then buyer.Add(New String() {"유효기간", BuyerValidDate})
                Dim seller As New List(Of String()) From {New String() {"등록번호", SellerNum}, New String() {"상호", SellerCompany}, New String() {"대표", SellerOwner},
                                                          New String() {"주소", SellerAddress}, New String() {"업태/종목", (SellerType & " / " & SellerItem).Trim(" "c, "/"c)},
                                                          New String() {"이메일", SellerEmail}, New String() {"전화", SellerTel}}
                If PrintItemSellerBankTF AndAlso SellerBank.Length > 0 Then seller.Add(New String() {"계좌", SellerBank})

                Dim half As Single = (rc.Width - 10) / 2.0F
                Dim rows As Integer = Math.Max(buyer.Count, seller.Count)
                For i As Integer = 0 To rows - 1
                    If i < buyer.Count Then DrawCell(g, buyer(i), rc.Left, y + i * lh, half, lh, fnt, fntBold, pen, sf)
                    If i < seller.Count Then DrawCell(g, seller(i), rc.Left + half + 10, y + i * lh, half, lh, fnt, fntBold, pen, sf)
                Next
                If SellerDojang IsNot Nothing Then g.DrawImage(SellerDojang, rc.Right - lh * 2.2F, y + lh * 1.5F, lh * 2, lh * 2)
                y += rows * lh + 8

                ' Item lines.
                Dim heads As String() = {"구분", "품명", "규격", "수량", "단가", "공급가액", "세액", "합계"}
                Dim widths As Single() = {0.08F, 0.28F, 0.12F, 0.07F, 0.11F, 0.12F, 0.1F, 0.12F}
                Dim x As Single = rc.Left
                g.FillRectangle(Brushes.Gainsboro, rc.Left, y, rc.Width, lh)
                For i As Integer = 0 To heads.Length - 1
                    sf.Alignment = StringAlignment.Center
                    g.DrawString(heads(i), fntBold, Brushes.Black, New RectangleF(x, y, widths(i) * rc.Width, lh), sf)
                    g.DrawRectangle(pen, x, y, widths(i) * rc.Width, lh)
                    x += widths(i) * rc.Width
                Next
                y += lh
                Dim lngSum As Long, lngVat As Long, lngTotal As Long, lngSale As Long, lngUnCollect As Long
                For Each item As TranItem In Items
                    Dim strName As String = item.ProductName & If(String.IsNullOrEmpty(item.ProductOption), "", " (" & item.ProductOption & ")")
                    Dim lngLineTotal As Long = If(item.PriceTotal <> 0, item.PriceTotal, item.PriceSum + item.PriceVat)
                    Dim cells As String() = {item.ProductDiv, strName, item.ProductStd, item.Count, Money(item.PriceOne), Money(item.PriceSum),
                                             If(ContainVatTF, Money(item.PriceVat), ""), Money(lngLineTotal)}
                    x = rc.Left
                    For i As Integer = 0 To cells.Length - 1
                        sf.Alignment = If(i >= 3, StringAlignment.Far, StringAlignment.Near)
                        g.DrawString(cells(i), fnt, Brushes.Black, New RectangleF(x + 2, y, widths(i) * rc.Width - 4, lh), sf)
                        g.DrawRectangle(pen, x, y, widths(i) * rc.Width, lh)
                        x += widths(i) * rc.Width
                    Next
                    y += lh
                    lngSum += item.PriceSum : lngVat += item.PriceVat : lngTotal += lngLineTotal
                    lngSale += item.PriceSale : lngUnCollect += item.UnCollect
                Next

                ' Totals, payment message and memo.
                y += 4
                Dim strTotals As String = "공급가액 " & Money(lngSum) & If(ContainVatTF, "   세액 " & Money(lngVat), "") & "   합계 " & Money(lngTotal)
                If lngSale <> 0 Then strTotals &= "   할인 " & Money(lngSale)
                If lngUnCollect <> 0 Then strTotals &= "   미수금 " & Money(lngUnCollect)
                g.DrawString(strTotals, fntBold, Brushes.Black, rc.Right - g.MeasureString(strTotals, fntBold).Width, y)
                y += lh + 4
                For Each strLine As String In {BuyerPayMessage, EtcMemo}
                    If String.IsNullOrEmpty(strLine) Then Continue For
                    Dim sz As SizeF = g.MeasureString(strLine, fnt, rc.Width)
                    g.DrawString(strLine, fnt, Brushes.Black, New RectangleF(rc.Left, y, rc.Width, sz.Height))
                    y += sz.Height + 4
                Next
            End Using
        End Sub

        Private Shared Sub DrawCell(g As Graphics, cell As String(), x As Single, y As Single, w As Single, h As Single,
                                    fnt As Font, fntBold As Font, pen As Pen, sf As StringFormat)
            Dim wl As Single = w * 0.25F
            g.FillRectangle(Brushes.WhiteSmoke, x, y, wl, h)
            g.DrawRectangle(pen, x, y, wl, h)
            g.DrawRectangle(pen, x + wl, y, w - wl, h)
            sf.Alignment = StringAlignment.Center
            g.DrawString(cell(0), fntBold, Brushes.Black, New RectangleF(x, y, wl, h), sf)
            sf.Alignment = StringAlignment.Near
            g.DrawString(If(cell(1), ""), fnt, Brushes.Black, New RectangleF(x + wl + 3, y, w - wl - 6, h), sf)
        End Sub

        ''' <summary>The statement on one page.</summary>
        Public Function fnGetPrintDocument() As RcPrintDocument
            Dim doc As New RcPrintDocument With {.DocumentName = Title}
            AddHandler doc.PrintPage, Sub(s, e)
                                          Draw(e.Graphics, e.MarginBounds)
                                          e.HasMorePages = False
                                      End Sub
            Return doc
        End Function

        ''' <summary>The statement as an A4-shaped image (for fax or a picture message).</summary>
        Public Function fnGetImage() As Bitmap
            Dim bmp As New Bitmap(827, 1169)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                Draw(g, New Rectangle(40, 40, bmp.Width - 80, bmp.Height - 80))
            End Using
            Return bmp
        End Function
    End Class

    ''' <summary>Prints a trade statement straight away (through the print preview).</summary>
    Public Class TranPrint
        Private ReadOnly doc As New TranDocument
        Private ReadOnly _icon As Icon

        Public Sub New(icon As Icon, strPrintTitle As String, strPayDate As String, strEtcMemo As String, blnSplitPrintTF As Boolean)
            _icon = icon
            If Not String.IsNullOrEmpty(strPrintTitle) Then doc.Title = strPrintTitle
            doc.BuyerPayDate = If(strPayDate, "")
            doc.EtcMemo = If(strEtcMemo, "")
            doc.SplitPrintTF = blnSplitPrintTF
        End Sub

        Public Sub add(item As TranItem)
            doc.Items.Add(item)
        End Sub

        Public Property BuyerNum As String
            Get
                Return doc.BuyerNum
            End Get
            Set(value As String)
                doc.BuyerNum = If(value, "")
            End Set
        End Property
        Public Property BuyerCompany As String
            Get
                Return doc.BuyerCompany
            End Get
            Set(value As String)
                doc.BuyerCompany = If(value, "")
            End Set
        End Property
        Public Property BuyerName As String
            Get
                Return doc.BuyerName
            End Get
            Set(value As String)
                doc.BuyerName = If(value, "")
            End Set
        End Property
        Public Property BuyerTel As String
            Get
                Return doc.BuyerTel
            End Get
            Set(value As String)
                doc.BuyerTel = If(value, "")
            End Set
        End Property
        Public Property BuyerPayDate As String
            Get
                Return doc.BuyerPayDate
            End Get
            Set(value As String)
                doc.BuyerPayDate = If(value, "")
            End Set
        End Property
        Public Property BuyerValidDate As String
            Get
                Return doc.BuyerValidDate
            End Get
            Set(value As String)
                doc.BuyerValidDate = If(value, "")
            End Set
        End Property
        Public Property BuyerPayMessage As String
            Get
                Return doc.BuyerPayMessage
            End Get
            Set(value As String)
                doc.BuyerPayMessage = If(value, "")
            End Set
        End Property
        Public Property SellerNum As String
            Get
                Return doc.SellerNum
            End Get
            Set(value As String)
                doc.SellerNum = If(value, "")
            End Set
        End Property
        Public Property SellerCompany As String
            Get
                Return doc.SellerCompany
            End Get
            Set(value As String)
                doc.SellerCompany = If(value, "")
            End Set
        End Property
        Public Property SellerOwner As String
            Get
                Return doc.SellerOwner
            End Get
            Set(value As String)
                doc.SellerOwner = If(value, "")
            End Set
        End Property
        Public Property SellerDojang As Image
            Get
                Return doc.SellerDojang
            End Get
            Set(value As Image)
                doc.SellerDojang = value
            End Set
        End Property
        Public Property SellerAddress As String
            Get
                Return doc.SellerAddress
            End Get
            Set(value As String)
                doc.SellerAddress = If(value, "")
            End Set
        End Property
        Public Property SellerType As String
            Get
                Return doc.SellerType
            End Get
            Set(value As String)
                doc.SellerType = If(value, "")
            End Set
        End Property
        Public Property SellerItem As String
            Get
                Return doc.SellerItem
            End Get
            Set(value As String)
                doc.SellerItem = If(value, "")
            End Set
        End Property
        Public Property SellerEmail As String
            Get
                Return doc.SellerEmail
            End Get
            Set(value As String)
                doc.SellerEmail = If(value, "")
            End Set
        End Property
        Public Property SellerTel As String
            Get
                Return doc.SellerTel
            End Get
            Set(value As String)
                doc.SellerTel = If(value, "")
            End Set
        End Property
        Public Property SellerBank As String
            Get
                Return doc.SellerBank
            End Get
            Set(value As String)
                doc.SellerBank = If(value, "")
            End Set
        End Property

        Public Sub sbPrintDocument()
            RcPrintPreview.sbShow(doc.fnGetPrintDocument(), doc.Title)
        End Sub
    End Class
End Namespace
