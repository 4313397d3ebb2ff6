' Prints the checked entries of a list as a grid of mailing labels, drawing one label per entry
' through a print preview dialog. The constructor copies the checked entries and the layout
' template, the Set methods supply the sheet geometry, name suffix and starting cell, and
' sbPrintDocument opens the preview. The preview then calls pd_PrintPage once per page. Paging
' state lives in the class fields and is reset after the last page, so the same object can render
' the document again, for example when printing from the preview.
Imports System.Drawing
Imports System.Drawing.Printing

Imports System.Math

Imports RiverControl

Public Class PrintLabel

    ''' <summary>
    ''' Only set in SetLabel and on reset; pd_PrintPage does not read it when deciding page breaks.
    ''' </summary>
    Dim intPageCount As Integer
    Dim intPageCurr As Integer = 1
    Dim intPageLine As Integer = 0
    ''' <summary>
    ''' Index of the last entry, not a count: it is the number of entries minus 1, so with no
    ''' checked entries it is -1 and nothing is drawn.
    ''' </summary>
    Dim intItemCount As Integer = 0
    Dim intItemCurr As Integer = 0

    Dim intWidth As Single = 0.0
    Dim intHeight As Single = 0.0

    Dim intCountX As Integer = 0
    Dim intCountY As Integer = 0
    Dim intMarginLeft As Single = 0.0
    Dim intMarginTop As Single = 0.0
    Dim intGapHorizon As Single = 0.0
    Dim intGapVertical As Single = 0.0

    Dim blnInnerMarginTF As Boolean = False
    Dim blnMemberZip As Boolean = False

    Dim strNameTail As String = ""
    ''' <summary>
    ''' Working copy that pd_PrintPage counts down while skipping cells. intStartPositionSet keeps
    ''' the requested value so the count can be restored after the last page.
    ''' </summary>
    Dim intStartPosition As Integer = 0
    Dim intStartPositionSet As Integer = 0

    Dim lvList As ListView
    Dim dtItem As DataTable

    Dim colBlack As SolidBrush = New SolidBrush(Color.Black)

    ''' <summary>
    ''' Holds the alignment of the last template row drawn. A row whose ItemAlign is not 0, 1 or 2
    ''' reuses that value, or the default StringFormat if nothing has been set yet.
    ''' </summary>
    Dim strAlign As StringFormat = New StringFormat()
    Dim strNear As StringFormat = New StringFormat()
    Dim strCenter As StringFormat = New StringFormat()
    Dim strFar As StringFormat = New StringFormat()

    ''' <summary>
    ''' Takes a snapshot of the checked items into a private ListView so later changes to the
    ''' caller's list do not affect printing. It records whether the template has a MemberZip row,
    ''' because that row gets a fixed height.
    ''' </summary>
    Public Sub New(ByVal lv As ListView, ByVal dt As DataTable)
        lvList = New ListView

        For Each item As ListViewItem In lv.CheckedItems
            lvList.Items.Add("").Tag = RcCode.fnCtype(item.Tag)
        Next

        dtItem = dt

        Dim dr As DataRow
        For Each dr In dtItem.Select("", "OrderNumber")
            If dr("ItemName") = "MemberZip" Then
                blnMemberZip = True
                Exit For
            End If
        Next
        intItemCount = lvList.Items.Count - 1

        strNear.Alignment = StringAlignment.Near
        strNear.LineAlignment = StringAlignment.Center
        strCenter.Alignment = StringAlignment.Center
        strCenter.LineAlignment = StringAlignment.Center
        strFar.Alignment = StringAlignment.Far
        strFar.LineAlignment = StringAlignment.Center
    End Sub

    ''' <summary>
    ''' Must be called before printing, since the grid geometry and column and row counts start at
    ''' zero. Every length is multiplied by 10, so a Width of 6.2 becomes 62 drawing units, the unit
    ''' the zip boxes and the existing millimetre comment assume.
    ''' </summary>
    Public Sub SetLabel(ByVal Width As Single,
                        ByVal Height As Single,
                        ByVal CountX As Integer,
                        ByVal CountY As Integer,
                        ByVal MarginLeft As Single,
                        ByVal MarginTop As Single,
                        ByVal GapHorizon As Single,
                        ByVal GapVertical As Single,
                        ByVal InnerMarginTF As Boolean)

        intWidth = Width * 10.0
        intHeight = Height * 10.0

        intCountX = CountX
        intCountY = CountY

        intMarginLeft = MarginLeft * 10.0
        intMarginTop = MarginTop * 10.0

        intGapHorizon = GapHorizon * 10.0
        intGapVertical = GapVertical * 10.0

        blnInnerMarginTF = InnerMarginTF
        intPageCount = Floor(intItemCount / intCountY) + 1
    End Sub

    Public Sub SetNameTail(ByVal NameTail As String)
        strNameTail = NameTail
    End Sub
    ''' <summary>
    ''' A start position of N skips the first N-1 cells of the first page, so a partly used sheet
    ''' can be reused. Values of 0 or 1 start at the first cell.
    ''' </summary>
    Public Sub SetStartPosition(ByVal StartPosition As Integer)
        intStartPosition = StartPosition
        intStartPositionSet = StartPosition
    End Sub

    ''' <summary>
    ''' Printing is driven entirely by the PrintPage handler. Any exception while setting up or
    ''' showing the preview is reported, not rethrown.
    ''' </summary>
    Public Sub sbPrintDocument()
        Try
            Dim pd As New PrintDocument
            AddHandler pd.PrintPage, AddressOf pd_PrintPage

            Dim PPV As New PrintPreviewDialog
            pd.DocumentName = "라벨 출력"
            pd.DefaultPageSettings.Landscape = False

            PPV.ShowIcon = False
            PPV.Document = pd
            PPV.UseAntiAlias = True
            PPV.WindowState = FormWindowState.Maximized
            FUNC_COMMON.sbPreviewPrintButton(PPV)

            PPV.ShowDialog()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("PrintLabel:sbPrintDocument", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each call fills one full page grid. The inner row loop runs all intCountY rows and raises
    ''' intPageLine to intCountY, so the While loop ends after a single pass. Cells are filled left
    ''' to right, then top to bottom.
    ''' </summary>
    Private Sub pd_PrintPage(sender As Object, ev As PrintPageEventArgs)
        Try
            Dim sngFontRate As Single = FUNC_COMMON.fnPageMillimeter(ev.Graphics)
            Dim recArea As RectangleF
            Dim recZip As Rectangle

            Dim sngHeight As Single = 0.0

            Dim intItemLine As Integer = 0
            Dim sngTop As Single = 0.0
            Dim intPosX As Integer = 0
            Dim intPosY As Integer = 0

            Dim strZip As String = ""
            Dim strAddress As String = ""

            While intPageLine < intCountY And intItemCurr <= intItemCount
                For intPosY = 0 To intCountY - 1
                    For intPosX = 0 To intCountX - 1
                        ' Skipping happens only on the first page: once the counter reaches 1,
                        ' every later cell prints.
                        If intStartPosition > 1 Then
                            intStartPosition -= 1
                        Else
                            If intItemCurr <= intItemCount Then
                                intItemLine = 0
                                sngTop = 0
                                ' Gives each template row an equal share of the label height. A
                                ' zip row takes a fixed 7 units, and the inner margin removes 2 at
                                ' the top and 2 at the bottom. For example, with a height of 35,
                                ' five template rows including zip, and an inner margin, the
                                ' result is (35-4-7)/4 = 6. Without zip or margin it is 35/5 = 7.
                                If blnMemberZip Then
                                    If blnInnerMarginTF = True Then
                                        sngHeight = (intHeight - 4 - 7) / (dtItem.Rows.Count - 1)
                                    Else
                                        sngHeight = (intHeight - 7) / (dtItem.Rows.Count - 1)
                                    End If
                                Else
                                    If blnInnerMarginTF = True Then
                                        sngHeight = (intHeight - 4) / dtItem.Rows.Count
                                    Else
                                        sngHeight = intHeight / dtItem.Rows.Count
                                    End If
                                End If

                                Dim dr As DataRow
                                ' Template rows are stacked top to bottom in OrderNumber order,
                                ' each taking sngHeight, or 7 mm for a zip row.
                                Dim arrItem As DataRow() = dtItem.Select("", "OrderNumber")
                                ' Re-sorts the rows by the integer value of OrderNumber, so their
                                ' vertical order does not depend on how Select sorts the column's
                                ' type.
                                Array.Sort(arrItem, Function(a As DataRow, b As DataRow) CInt(a("OrderNumber")).CompareTo(CInt(b("OrderNumber"))))
                                For Each dr In arrItem
                                    If blnInnerMarginTF = True Then
                                        ' The cell origin is the left margin plus (width + gap)
                                        ' times the column index. With a margin of 5, width 60,
                                        ' gap 3 and column 2, that is 5 + 63*2 = 131. The inner
                                        ' margin shifts the text area 2 units in and narrows it by
                                        ' 4.
                                        recArea = New RectangleF(intMarginLeft + (intWidth + intGapHorizon) * intPosX + 2,
                                                                 intMarginTop + (intHeight + intGapVertical) * intPosY + sngTop + 2,
                                                                 intWidth - 4,
                                                                 sngHeight)
                                    Else
                                        recArea = New RectangleF(intMarginLeft + (intWidth + intGapHorizon) * intPosX,
                                                                 intMarginTop + (intHeight + intGapVertical) * intPosY + sngTop,
                                                                 intWidth,
                                                                 sngHeight)
                                    End If

                                    ' Looks up the member data row for the current entry. All
                                    ' template rows of a label read from this same row.
                                    Dim rowMember As DataRow = RcCode.fnCtype(lvList.Items(intItemCurr).Tag).fnCodeRow

                                    Dim itemFont As Font
                                    If CBool(dr("FontBold")) Then
                                        ' The template font size is scaled by the factor from
                                        ' fnPageMillimeter, so sizes match the page's drawing
                                        ' units.
                                        itemFont = New Font(dr("FontName").ToString(), CInt(dr("FontSize")) * sngFontRate, FontStyle.Bold)
                                    Else
                                        itemFont = New Font(dr("FontName").ToString(), CInt(dr("FontSize")) * sngFontRate, FontStyle.Regular)
                                    End If

                                    Select Case CInt(dr("ItemAlign"))
                                        Case 0
                                            strAlign = strNear
                                        Case 1
                                            strAlign = strCenter
                                        Case 2
                                            strAlign = strFar
                                    End Select

                                    Select Case dr("ItemName")
                                        Case "MemberName"
                                            ' strNameTail is appended to the name; it is empty
                                            ' unless SetNameTail was called.
                                            ev.Graphics.DrawString(rowMember.Item(dr("ItemName")) & strNameTail, itemFont, colBlack, recArea, strAlign)
                                        Case "MemberAddr"
                                            ' Addresses longer than 18 characters are split on
                                            ' spaces and wrapped after the fifth word. Each word
                                            ' is trimmed and followed by a space. For example, "A
                                            ' B C D E F" becomes "A B C D E" plus a line break
                                            ' plus "F ".
                                            If rowMember.Item(dr("ItemName")).Length > 18 Then
                                                Dim intAddress As Integer = 0
                                                strAddress = ""
                                                Dim arrAddress As String() = rowMember.Item(dr("ItemName")).ToString().Split(New Char() {" "c})
                                                For Each word As String In arrAddress
                                                    If intAddress = 4 Then
                                                        strAddress += Trim(word) & vbCrLf
                                                    Else
                                                        strAddress += Trim(word) & " "
                                                    End If
                                                    intAddress += 1
                                                Next
                                            Else
                                                strAddress = rowMember.Item(dr("ItemName"))
                                            End If
                                            ev.Graphics.DrawString(strAddress, itemFont, colBlack, recArea, strAlign)

                                        Case "MemberZip"
                                            ' Each zip character goes in its own 6-by-7 box, with
                                            ' boxes 8 units apart. For "123-456", characters start
                                            ' at offsets 0, 8, …, 48 from the cell's left edge.
                                            ' The hyphen is drawn without a box. Single
                                            ' coordinates are converted to Integer for Rectangle.
                                            strZip = rowMember.Item(dr("ItemName"))
                                            For intZip As Integer = 0 To strZip.Length - 1
                                                If blnInnerMarginTF = True Then
                                                    recZip = New Rectangle((intMarginLeft + (intWidth + intGapHorizon) * intPosX + intZip * 8 + 2),
                                                                           (intMarginTop + (intHeight + intGapVertical) * intPosY + sngTop + 2),
                                                                           6,
                                                                           7)
                                                Else
                                                    recZip = New Rectangle((intMarginLeft + (intWidth + intGapHorizon) * intPosX + intZip * 8),
                                                                           (intMarginTop + (intHeight + intGapVertical) * intPosY + sngTop),
                                                                           6,
                                                                           7)
                                                End If
                                                If strZip.Substring(intZip, 1) <> "-" Then
                                                    Using penZip As New Pen(Color.Black, 0.1F)
                                                        ev.Graphics.DrawRectangle(penZip, recZip)
                                                    End Using
                                                End If
                                                ev.Graphics.DrawString(strZip.Substring(intZip, 1), itemFont, colBlack, recZip, strCenter)
                                            Next

                                        Case Else
                                            ev.Graphics.DrawString(rowMember.Item(dr("ItemName")), itemFont, colBlack, recArea, strAlign)
                                    End Select

                                    itemFont.Dispose()
                                    ' Moves down by the height this row used. A zip row used its
                                    ' fixed 7, which matches the 7 subtracted when sngHeight was
                                    ' computed.
                                    If dr("ItemName").ToString() = "MemberZip" Then sngTop += 7 Else sngTop += sngHeight
                                    intItemLine += 1
                                Next

                                ' Moves to the next entry only after all template rows are drawn.
                                ' Cells after the last entry stay empty because of the check
                                ' above.
                                intItemCurr += 1
                            End If
                        End If
                    Next
                    intPageLine += 1
                Next
            End While

            ' Entries remaining means another page is requested. The page-line counter is reset so
            ' the next call fills a fresh grid.
            If intItemCurr <= intItemCount Then
                intPageCurr += 1
                intPageLine = 0
                ev.HasMorePages = True
            Else
                ev.HasMorePages = False

                ' The last page resets all paging fields and restores the start position.
                ' Rendering the document again, such as printing from the preview after viewing
                ' it, then starts from the first entry and the same starting cell.
                intPageCount = Floor(intItemCount / intCountY) + 1

                intPageCurr = 1
                intPageLine = 0

                intItemCount = lvList.Items.Count - 1
                intItemCurr = 0
                intStartPosition = intStartPositionSet

            End If
        Catch ex As Exception
            ' An exception is reported and HasMorePages keeps its default of False, so the print
            ' job ends on this page.
            FUNC_COMMON.fnErrorReport("PrintLabel:pd_PrintPage", ex)
        End Try
    End Sub
End Class
