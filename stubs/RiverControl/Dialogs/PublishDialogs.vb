' Stand-ins for the maker's document windows in its RiverControl library (not served anywhere),
' written from their callers in src/: a trade statement, an employment certificate and a consent
' form for personal information. Each shows the document filled from what its caller set, prints
' it through System.Drawing.Printing (print preview), and the trade statement can also be saved as
' an image for fax or a picture message.
Imports System.Drawing.Printing

Namespace RiverControl
    Friend Module RcDocumentParts

        ''' <summary>An A4-shaped image of a document drawn by draw.</summary>
        Public Function fnRender(draw As Action(Of Graphics, Rectangle)) As Bitmap
            Dim bmp As New Bitmap(827, 1169)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                draw(g, New Rectangle(60, 60, bmp.Width - 120, bmp.Height - 120))
            End Using
            Return bmp
        End Function

        ''' <summary>Prints a one-page document drawn by draw, through the print preview.</summary>
        Public Sub sbPrint(strTitle As String, draw As Action(Of Graphics, Rectangle))
            Dim doc As New RcPrintDocument With {.DocumentName = strTitle}
            AddHandler doc.PrintPage, Sub(s, e)
                                          draw(e.Graphics, e.MarginBounds)
                                          e.HasMorePages = False
                                      End Sub
            RcPrintPreview.sbShow(doc, strTitle)
        End Sub

        ''' <summary>Makes frm a document window: a preview of the page and a row of buttons.</summary>
        Public Function fnBuildDocumentWindow(frm As Form, strTitle As String, icon As Icon) As PictureBox
            sbInitDialog(frm, strTitle, icon, 520, 700)
            Dim pic As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.DimGray}
            frm.Controls.Add(pic)
            Return pic
        End Function

        ''' <summary>A titled document with label/value lines, a body text and a dated closing with an optional seal.</summary>
        Public Sub sbDrawForm(g As Graphics, rc As Rectangle, strTitle As String, lines As String(,), strBody As String,
                              strCompany As String, imgSeal As Image)
            Using fntTitle As New Font(FontFamily.GenericSansSerif, 22, FontStyle.Bold),
                  fnt As New Font(FontFamily.GenericSansSerif, 11),
                  fntBold As New Font(FontFamily.GenericSansSerif, 11, FontStyle.Bold),
                  pen As New Pen(Color.Black, 0.8F)
                Dim y As Single = rc.Top + 20
                Dim sz As SizeF = g.MeasureString(strTitle, fntTitle)
                g.DrawString(strTitle, fntTitle, Brushes.Black, rc.Left + (rc.Width - sz.Width) / 2, y)
                y += sz.Height + 40
                Dim lh As Single = fnt.GetHeight(g) + 14
                Dim wl As Single = rc.Width * 0.25F
                For i As Integer = 0 To lines.GetLength(0) - 1
                    g.DrawRectangle(pen, rc.Left, y, wl, lh)
                    g.DrawRectangle(pen, rc.Left + wl, y, rc.Width - wl, lh)
                    g.DrawString(lines(i, 0), fntBold, Brushes.Black, rc.Left + 8, y + 7)
                    g.DrawString(If(lines(i, 1), ""), fnt, Brushes.Black, New RectangleF(rc.Left + wl + 8, y + 7, rc.Width - wl - 16, lh - 7))
                    y += lh
                Next
                y += 40
                Dim szBody As SizeF = g.MeasureString(strBody, fnt, rc.Width)
                g.DrawString(strBody, fnt, Brushes.Black, New RectangleF(rc.Left, y, rc.Width, szBody.Height))
                y += szBody.Height + 60
                Dim strDate As String = Now.ToString("yyyy년 MM월 dd일")
                g.DrawString(strDate, fnt, Brushes.Black, rc.Left + (rc.Width - g.MeasureString(strDate, fnt).Width) / 2, y)
                y += lh * 2
                Dim szCompany As SizeF = g.MeasureString(strCompany, fntBold)
                Dim x As Single = rc.Left + (rc.Width - szCompany.Width) / 2
                g.DrawString(strCompany, fntBold, Brushes.Black, x, y)
                If imgSeal IsNot Nothing Then g.DrawImage(imgSeal, x + szCompany.Width + 10, y - 20, 60, 60)
            End Using
        End Sub
    End Module

    ''' <summary>
    ''' The trade statement window. Its buttons print it (fnGetResult 0), or save it as an image to
    ''' BuyerFaxFileName for a fax (1) or a picture message (2); each of these answers OK.
    ''' </summary>
    Public Class frmTranReceiptPublish
        Inherits Form

        Private ReadOnly doc As New TranDocument
        Private ReadOnly picPreview As PictureBox
        Private _intResult As Integer = -1

        Public strBuyerValidDate As String = ""
        Public strBuyerPayMessage As String = ""
        Public strEtcMemo As String = ""
        Public strTranWatermarkImage As String = ""
        Public BuyerNum As String = "", BuyerCompany As String = "", BuyerName As String = "", BuyerTel As String = ""
        Public BuyerAddr As String = "", BuyerFax As String = "", BuyerFaxFileName As String = "", BuyerPayDate As String = ""
        Public SellerNum As String = "", SellerCompany As String = "", SellerOwner As String = "", SellerAddress As String = ""
        Public SellerType As String = "", SellerItem As String = "", SellerEmail As String = "", SellerTel As String = "", SellerBank As String = ""
        Public SellerDojang As Image

        Public Sub New(icon As Icon)
            picPreview = fnBuildDocumentWindow(Me, "거래명세서", icon)
            Dim pnl As FlowLayoutPanel = fnAddButtons(Me, "인쇄", DialogResult.None, "팩스 전송", DialogResult.None, "문자 전송", DialogResult.None, "닫기", DialogResult.Cancel)
            For Each btn As Button In pnl.Controls.OfType(Of Button)()
                If btn.Text = "인쇄" Then AddHandler btn.Click, Sub() sbFinish(0)
                If btn.Text = "팩스 전송" Then AddHandler btn.Click, Sub() sbFinish(1)
                If btn.Text = "문자 전송" Then AddHandler btn.Click, Sub() sbFinish(2)
            Next
        End Sub

        Public Sub add(item As TranItem)
            doc.Items.Add(item)
        End Sub

        Public Sub fnSetDocumentType(objType As Object)
            doc.DocumentType = If(objType Is Nothing OrElse IsDBNull(objType), 0, CInt(objType))
        End Sub
        Public Sub fnSetPrintTitle(strTitle As String)
            If Not String.IsNullOrEmpty(strTitle) Then doc.Title = strTitle
        End Sub
        Public Function fnGetPrintTitle() As String
            Return doc.Title
        End Function
        Public Sub fnSetSplitPrintTF(blnTF As Boolean)
            doc.SplitPrintTF = blnTF
        End Sub
        Public Sub fnSetPrintItemAddrTF(blnTF As Boolean)
            doc.PrintItemAddrTF = blnTF
        End Sub
        Public Sub fnSetPrintItemPayDateTF(blnTF As Boolean)
            doc.PrintItemPayDateTF = blnTF
        End Sub
        Public Sub fnSetPrintItemValidDateTF(blnTF As Boolean)
            doc.PrintItemValidDateTF = blnTF
        End Sub
        Public Sub fnSetPrintItemSellerBankTF(blnTF As Boolean)
            doc.PrintItemSellerBankTF = blnTF
        End Sub
        Public Sub fnSetContainVatTF(blnTF As Boolean)
            doc.ContainVatTF = blnTF
        End Sub

        ''' <summary>0 printed, 1 saved for fax, 2 saved for a picture message; -1 when closed.</summary>
        Public Function fnGetResult() As Integer
            Return _intResult
        End Function

        Private Sub sbFill()
            doc.BuyerNum = BuyerNum : doc.BuyerCompany = BuyerCompany : doc.BuyerName = BuyerName : doc.BuyerTel = BuyerTel
            doc.BuyerAddr = BuyerAddr : doc.BuyerFax = BuyerFax : doc.BuyerPayDate = BuyerPayDate
            doc.BuyerValidDate = strBuyerValidDate : doc.BuyerPayMessage = strBuyerPayMessage : doc.EtcMemo = strEtcMemo
            doc.SellerNum = SellerNum : doc.SellerCompany = SellerCompany : doc.SellerOwner = SellerOwner : doc.SellerAddress = SellerAddress
            doc.SellerType = SellerType : doc.SellerItem = SellerItem : doc.SellerEmail = SellerEmail : doc.SellerTel = SellerTel
            doc.SellerBank = SellerBank : doc.SellerDojang = SellerDojang
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not String.IsNullOrEmpty(strTranWatermarkImage) Then doc.Watermark = RcUserLib.fnGetUrlImage(strTranWatermarkImage)
            sbFill()
            Text = doc.Title
            picPreview.Image = doc.fnGetImage()
        End Sub

        Private Sub sbFinish(intResult As Integer)
            sbFill()
            If intResult = 0 Then
                RcPrintPreview.sbShow(doc.fnGetPrintDocument(), doc.Title)
            Else
                If String.IsNullOrEmpty(BuyerFaxFileName) Then Exit Sub
                Dim strDir As String = IO.Path.GetDirectoryName(BuyerFaxFileName)
                If Not String.IsNullOrEmpty(strDir) Then IO.Directory.CreateDirectory(strDir)
                Using bmp As Bitmap = doc.fnGetImage()
                    bmp.Save(BuyerFaxFileName, Imaging.ImageFormat.Jpeg)
                End Using
            End If
            _intResult = intResult
            DialogResult = DialogResult.OK
        End Sub
    End Class

    ''' <summary>An employment certificate for a staff member, shown and printed.</summary>
    Public Class frmEmploymentCertificatePublish
        Inherits Form

        Private ReadOnly picPreview As PictureBox
        Private _strName As String = "", _strMobile As String = "", _strSsn As String = "", _strZip As String = "", _strAddress As String = ""
        Private _strGroup As String = "", _strGrade As String = "", _strCompany As String = ""
        Private _objStart As Object, _objEnd As Object
        Private _imgSeal As Image

        Public Sub New(icon As Icon)
            picPreview = fnBuildDocumentWindow(Me, "재직증명서", icon)
            Dim pnl As FlowLayoutPanel = fnAddButtons(Me, "인쇄", DialogResult.None, "닫기", DialogResult.Cancel)
            AddHandler pnl.Controls.OfType(Of Button)().First(Function(b) b.Text = "인쇄").Click, Sub() sbPrint(fnTitle, AddressOf sbDraw)
        End Sub

        Public WriteOnly Property fnSetStaffName As String
            Set(value As String)
                _strName = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffMobile As String
            Set(value As String)
                _strMobile = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffSsn As String
            Set(value As String)
                _strSsn = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffZip As String
            Set(value As String)
                _strZip = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffAddress As String
            Set(value As String)
                _strAddress = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffGroup As String
            Set(value As String)
                _strGroup = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffGrade As String
            Set(value As String)
                _strGrade = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStartDate As Object
            Set(value As Object)
                _objStart = value
            End Set
        End Property
        Public WriteOnly Property fnSetEndDate As Object
            Set(value As Object)
                _objEnd = value
            End Set
        End Property
        Public WriteOnly Property fnSetCompanyTitle As String
            Set(value As String)
                _strCompany = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetCompanyDojang As Image
            Set(value As Image)
                _imgSeal = value
            End Set
        End Property

        ''' <summary>재직증명서 while the end date is today or later, else 경력증명서.</summary>
        Private Function fnTitle() As String
            Dim dtEnd As Date
            If _objEnd IsNot Nothing AndAlso Not IsDBNull(_objEnd) AndAlso Date.TryParse(_objEnd.ToString, dtEnd) AndAlso dtEnd.Date < Date.Today Then Return "경력증명서"
            Return "재직증명서"
        End Function

        Private Sub sbDraw(g As Graphics, rc As Rectangle)
            Dim strPeriod As String = RcUserLib.fnFormatDate(_objStart) & " ~ " & RcUserLib.fnFormatDate(_objEnd)
            Dim lines As String(,) = {{"성명", _strName}, {"생년월일", _strSsn}, {"연락처", _strMobile},
                                      {"주소", (If(_strZip.Length > 0, "(" & _strZip & ") ", "") & _strAddress)},
                                      {"소속", _strGroup}, {"직위", _strGrade}, {"근무기간", strPeriod}, {"회사명", _strCompany}}
            Dim strBody As String = "위 사람은 위 기간 동안 당사에 " & If(fnTitle() = "재직증명서", "재직하고 있음", "재직하였음") & "을 증명합니다."
            sbDrawForm(g, rc, fnTitle(), lines, strBody, _strCompany, _imgSeal)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Text = fnTitle()
            picPreview.Image = fnRender(AddressOf sbDraw)
        End Sub
    End Class

    ''' <summary>A consent form for collecting and using a staff member's personal information, shown and printed.</summary>
    Public Class frmPrivacyAgreementPublish
        Inherits Form

        Private Const Title As String = "개인정보 수집·이용 동의서"
        Private ReadOnly picPreview As PictureBox
        Private _strName As String = "", _strMobile As String = "", _strSsn As String = "", _strZip As String = "", _strAddress As String = "", _strCompany As String = ""

        Public Sub New(icon As Icon)
            picPreview = fnBuildDocumentWindow(Me, Title, icon)
            Dim pnl As FlowLayoutPanel = fnAddButtons(Me, "인쇄", DialogResult.None, "닫기", DialogResult.Cancel)
            AddHandler pnl.Controls.OfType(Of Button)().First(Function(b) b.Text = "인쇄").Click, Sub() sbPrint(Title, AddressOf sbDraw)
        End Sub

        Public WriteOnly Property fnSetStaffName As String
            Set(value As String)
                _strName = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffMobile As String
            Set(value As String)
                _strMobile = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffSsn As String
            Set(value As String)
                _strSsn = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffZip As String
            Set(value As String)
                _strZip = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetStaffAddress As String
            Set(value As String)
                _strAddress = If(value, "")
            End Set
        End Property
        Public WriteOnly Property fnSetCompanyTitle As String
            Set(value As String)
                _strCompany = If(value, "")
            End Set
        End Property

        Private Sub sbDraw(g As Graphics, rc As Rectangle)
            Dim lines As String(,) = {{"성명", _strName}, {"생년월일", _strSsn}, {"연락처", _strMobile},
                                      {"주소", (If(_strZip.Length > 0, "(" & _strZip & ") ", "") & _strAddress)}}
            Dim strBody As String = _strCompany & "은(는) 인사·급여 관리를 위하여 위 개인정보를 수집·이용하며, " &
                                    "근로관계가 끝난 뒤 법령이 정한 기간 동안 보관합니다." & vbCrLf & vbCrLf &
                                    "본인은 위 내용을 확인하고 개인정보의 수집·이용에 동의합니다." & vbCrLf & vbCrLf &
                                    "동의자: " & _strName & "   (서명)"
            sbDrawForm(g, rc, Title, lines, strBody, _strCompany, Nothing)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            picPreview.Image = fnRender(AddressOf sbDraw)
        End Sub
    End Class
End Namespace
