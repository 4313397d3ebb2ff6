' Stand-in for RcPrintV2 of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: prints a list view as a report (title, date, filters, count, company, then the
' shown columns as a table over as many pages as it needs) through System.Drawing.Printing. The
' pages are shown in a print preview, from which the user prints; where no printer is installed
' the preview draws the pages itself.
Imports System.Drawing.Printing

Namespace RiverControl
    Public Class RcPrintV2

        Private ReadOnly _lv As ListView
        Private ReadOnly _strTitle As String
        Private ReadOnly _strDate As String
        Private ReadOnly _strOption1 As String
        Private ReadOnly _strOption2 As String
        Private ReadOnly _strCount As String
        Private ReadOnly _strCompany As String
        Private ReadOnly _blnLandscapeTF As Boolean

        Private _intNextRow As Integer
        Private _intPage As Integer

        ''' <param name="blnLandscapeTF">Print across the page (landscape) rather than down it.</param>
        Public Sub New(lv As ListView, strTitle As String, Optional strDate As String = "", Optional strOption1 As String = "",
                       Optional strOption2 As String = "", Optional strCount As String = "", Optional strCompany As String = "",
                       Optional blnLandscapeTF As Boolean = True)
            _lv = lv
            _strTitle = If(strTitle, "")
            _strDate = If(strDate, "")
            _strOption1 = If(strOption1, "")
            _strOption2 = If(strOption2, "")
            _strCount = If(strCount, "")
            _strCompany = If(strCompany, "")
            _blnLandscapeTF = blnLandscapeTF
        End Sub

        ''' <summary>The document that prints the report.</summary>
        Friend Function fnGetPrintDocument() As RcPrintDocument
            Dim doc As New RcPrintDocument With {.DocumentName = _strTitle, .Landscape = _blnLandscapeTF}
            AddHandler doc.BeginPrint, Sub(s, e)
                                           _intNextRow = 0
                                           _intPage = 0
                                       End Sub
            AddHandler doc.PrintPage, AddressOf sbPrintPage
            Return doc
        End Function

        ''' <summary>Shows the report in a print preview, from which it is printed.</summary>
        Public Sub sbPrintDocument()
            RcPrintPreview.sbShow(fnGetPrintDocument(), _strTitle)
        End Sub

        Private Sub sbPrintPage(sender As Object, e As PrintPageEventArgs)
            Dim g As Graphics = e.Graphics
            Dim rc As Rectangle = e.MarginBounds
            _intPage += 1

            Dim arrColumns As ColumnHeader() = _lv.Columns.Cast(Of ColumnHeader).Where(Function(c) c.Width > 0).OrderBy(Function(c) c.DisplayIndex).ToArray
            Dim intTotalWidth As Integer = Math.Max(1, arrColumns.Sum(Function(c) c.Width))
            Dim sngRate As Single = CSng(rc.Width / intTotalWidth)

            Using fntTitle As New Font(_lv.Font.FontFamily, 16, FontStyle.Bold),
                  fntText As New Font(_lv.Font.FontFamily, 8.5F),
                  fntBold As New Font(_lv.Font.FontFamily, 8.5F, FontStyle.Bold),
                  sfLeft As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap},
                  pen As New Pen(Color.Gray, 0.5F)

                Dim y As Single = rc.Top
                ' Heading: the title, then date and filters on the left and the count on the right.
                Dim szTitle As SizeF = g.MeasureString(_strTitle, fntTitle)
                g.DrawString(_strTitle, fntTitle, Brushes.Black, rc.Left + (rc.Width - szTitle.Width) / 2, y)
                y += szTitle.Height + 6
                Dim strInfo As String = String.Join("  ", {_strDate, _strOption1, _strOption2}.Where(Function(s) s.Length > 0))
                g.DrawString(strInfo, fntText, Brushes.Black, rc.Left, y)
                Dim szCount As SizeF = g.MeasureString(_strCount, fntText)
                g.DrawString(_strCount, fntText, Brushes.Black, rc.Right - szCount.Width, y)
                y += fntText.GetHeight(g) + 6

                Dim sngRow As Single = fntText.GetHeight(g) + 6
                ' Column headers.
                Dim x As Single = rc.Left
                g.FillRectangle(Brushes.Gainsboro, rc.Left, y, rc.Width, sngRow)
                For Each col As ColumnHeader In arrColumns
                    Dim w As Single = col.Width * sngRate
                    sfLeft.Alignment = StringAlignment.Center
                    g.DrawString(col.Text, fntBold, Brushes.Black, New RectangleF(x + 2, y, w - 4, sngRow), sfLeft)
                    x += w
                Next
                g.DrawLine(pen, rc.Left, y, rc.Right, y)
                y += sngRow
                g.DrawLine(pen, rc.Left, y, rc.Right, y)

                ' Rows, as many as fit above the footer.
                Dim sngBottom As Single = rc.Bottom - fntText.GetHeight(g) - 4
                While _intNextRow < _lv.Items.Count AndAlso y + sngRow <= sngBottom
                    Dim item As ListViewItem = _lv.Items(_intNextRow)
                    x = rc.Left
                    For Each col As ColumnHeader In arrColumns
                        Dim w As Single = col.Width * sngRate
                        Dim strText As String = If(col.Index < item.SubItems.Count, item.SubItems(col.Index).Text, "")
                        sfLeft.Alignment = If(col.TextAlign = HorizontalAlignment.Right, StringAlignment.Far, If(col.TextAlign = HorizontalAlignment.Center, StringAlignment.Center, StringAlignment.Near))
                        g.DrawString(strText, fntText, Brushes.Black, New RectangleF(x + 2, y, w - 4, sngRow), sfLeft)
                        x += w
                    Next
                    y += sngRow
                    g.DrawLine(pen, rc.Left, y, rc.Right, y)
                    _intNextRow += 1
                End While

                ' Footer: company and print time on the left, page number on the right.
                Dim strFooter As String = String.Join("  ", {_strCompany, Now.ToString("yyyy-MM-dd HH:mm")}.Where(Function(s) s.Length > 0))
                g.DrawString(strFooter, fntText, Brushes.DimGray, rc.Left, rc.Bottom - fntText.GetHeight(g))
                Dim strPage As String = _intPage.ToString
                g.DrawString(strPage, fntText, Brushes.DimGray, rc.Right - g.MeasureString(strPage, fntText).Width, rc.Bottom - fntText.GetHeight(g))
            End Using

            e.HasMorePages = _intNextRow < _lv.Items.Count
        End Sub

    End Class

    ''' <summary>
    ''' A document that can also draw its pages into images, for the preview where no printer is
    ''' installed (the system preview needs one).
    ''' </summary>
    Friend Class RcPrintDocument
        Inherits PrintDocument

        Public Landscape As Boolean

        ' Mono's printer page (its clip bounds empty) measures in points and draws text laid in a
        ' rectangle only through a transform: the page's hundredths of an inch are made points.
        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            If e.Graphics.VisibleClipBounds.IsEmpty Then e.Graphics.PageUnit = GraphicsUnit.Point : e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
            MyBase.OnPrintPage(e)
        End Sub

        ''' <summary>Every page as an A4 image at 100 dots per inch (one dot = one print unit), with one-inch margins.</summary>
        Public Function fnRenderPages() As List(Of Bitmap)
            Dim w As Integer = 827, h As Integer = 1169
            If Landscape Then
                Dim t As Integer = w : w = h : h = t
            End If
            Dim pages As New List(Of Bitmap)
            OnBeginPrint(New PrintEventArgs())
            Do
                Dim bmp As New Bitmap(w, h)
                bmp.SetResolution(100, 100)
                Dim e As PrintPageEventArgs
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                    e = New PrintPageEventArgs(g, New Rectangle(100, 100, w - 200, h - 200), New Rectangle(0, 0, w, h), Nothing)
                    OnPrintPage(e)
                End Using
                pages.Add(bmp)
                If Not e.HasMorePages OrElse e.Cancel OrElse pages.Count >= 1000 Then Exit Do
            Loop
            OnEndPrint(New PrintEventArgs())
            Return pages
        End Function
    End Class

    ''' <summary>Shows a document in a print preview with a print button: the system's where a printer is installed, else its pages as images.</summary>
    Friend Module RcPrintPreview
        Public Sub sbShow(doc As RcPrintDocument, strTitle As String)
            If PrinterSettings.InstalledPrinters.Count > 0 Then
                Try
                    doc.DefaultPageSettings.Landscape = doc.Landscape
                    Using dlg As New PrintPreviewDialog
                        dlg.Document = doc
                        ' Mono's preview answers its print button (the first of its tool bar) with a console line only.
                        For Each bar As ToolBar In dlg.Controls.OfType(Of ToolBar)()
                            AddHandler bar.ButtonClick, Sub(s, e)
                                                            If bar.Buttons.IndexOf(e.Button) <> 0 Then Exit Sub
                                                            doc.PrintController = New StandardPrintController
                                                            doc.Print()
                                                        End Sub
                        Next
                        dlg.Text = strTitle
                        dlg.Width = 900
                        dlg.Height = 700
                        dlg.StartPosition = FormStartPosition.CenterScreen
                        dlg.ShowDialog()
                    End Using
                    Exit Sub
                Catch ex As InvalidPrinterException
                End Try
            End If
            Using frm As New frmPagePreview(doc, strTitle)
                frm.ShowDialog()
            End Using
        End Sub
    End Module

    ''' <summary>The pages of a document as images, one under another, with a print button.</summary>
    Friend Class frmPagePreview
        Inherits Form

        Private ReadOnly _doc As RcPrintDocument

        Public Sub New(doc As RcPrintDocument, strTitle As String)
            _doc = doc
            Text = strTitle
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(720, 760)
            Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.DimGray}
            For Each bmp As Bitmap In doc.fnRenderPages()
                pnl.Controls.Add(New PictureBox With {.Image = bmp, .SizeMode = PictureBoxSizeMode.Zoom, .Size = New Size(680, CInt(680 * bmp.Height / bmp.Width)), .Margin = New Padding(10)})
            Next
            Dim pnlButtons As FlowLayoutPanel = fnAddButtons(Me, "인쇄", DialogResult.None, "닫기", DialogResult.Cancel)
            AddHandler pnlButtons.Controls.OfType(Of Button)().First(Function(b) b.Text = "인쇄").Click, AddressOf sbPrint
            Controls.Add(pnl)
            pnl.BringToFront()
        End Sub

        Private Sub sbPrint(sender As Object, e As EventArgs)
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                MessageBox.Show(Me, "설치된 프린터가 없습니다.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Using dlg As New PrintDialog With {.Document = _doc, .UseEXDialog = True}
                If dlg.ShowDialog(Me) = DialogResult.OK Then _doc.Print()
            End Using
        End Sub
    End Class
End Namespace
