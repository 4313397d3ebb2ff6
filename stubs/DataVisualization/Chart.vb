' Stand-in for the framework's charting library (System.Windows.Forms.DataVisualization), which
' Mono doesn't implement: the Chart control. It holds chart areas, series, legends and titles and
' draws them plainly: titles on top, each legend on its docked side, and in each chart area its
' series as lines, splines, areas, spline areas, columns, stacked columns or a pie, scaled to the data,
' with value axes on the left (and on the right for series on the secondary axis) and the points'
' labels under the X axis.

Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Friend Shared ReadOnly DefaultElementFont As New Font(FontFamily.GenericSansSerif, 8.0F)

        ''' <summary>The stand-in's own series colours, used where the chart has no custom colours.</summary>
        Private Shared ReadOnly OwnColors As Color() = {
            Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10),
            Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105),
            Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221), Color.FromArgb(202, 107, 75),
            Color.FromArgb(0, 92, 219), Color.FromArgb(243, 210, 136), Color.FromArgb(80, 99, 129)}

        Private initializing As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Titles = New ChartNamedElementCollection(Of Title)(Me)
            Printing = New PrintingManager(Me)
        End Sub

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
        Public ReadOnly Property Printing As PrintingManager

        ''' <summary>
        ''' The default palette here is None, and this property is never read. The library's chart
        ''' defaults to BrightPastel and picks its colours from the chosen palette. This stub
        ''' ignores that choice and uses PaletteCustomColors or its own colours.
        ''' </summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        ''' <summary>The series colours (pie: the slice colours), in turn.</summary>
        Public Property PaletteCustomColors As Color() = New Color() {}

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initializing > 0 Then initializing -= 1
            If initializing = 0 Then Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If initializing > 0 Then
                e.Graphics.Clear(BackColor)
                Return
            End If
            Draw(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        ' ---- Drawing -------------------------------------------------------------------------

        Private Function PaletteColor(index As Integer) As Color
            ' Custom colours take effect here whatever Palette holds. The library's chart uses
            ' PaletteCustomColors only when Palette is None. Colours wrap around, so with three
            ' custom colours the fourth series gets the first colour again.
            Dim colors = If(PaletteCustomColors IsNot Nothing AndAlso PaletteCustomColors.Length > 0, PaletteCustomColors, OwnColors)
            Return colors(index Mod colors.Length)
        End Function

        ''' <summary>
        ''' A series' colour here comes only from its position in Series. The library's chart uses a
        ''' colour set on the series itself ahead of the palette.
        ''' </summary>
        Private Function SeriesColor(s As Series) As Color
            Return PaletteColor(Math.Max(0, Series.IndexOf(s)))
        End Function

        Private Function InArea(s As Series, area As ChartArea) As Boolean
            If s.ChartArea = "" OrElse ChartAreas.FindByName(s.ChartArea) Is Nothing Then Return ChartAreas.IndexOf(area) = 0
            Return s.ChartArea = area.Name
        End Function

        Private Function InLegend(s As Series, legend As Legend) As Boolean
            If s.Legend = "" OrElse Legends.FindByName(s.Legend) Is Nothing Then Return Legends.IndexOf(legend) = 0
            Return s.Legend = legend.Name
        End Function

        Private Shared Function PenFor(color As Color, width As Single, dash As ChartDashStyle) As Pen
            Dim pen As New Pen(color, Math.Max(1.0F, width))
            ' Only Dash changes the pen here. Dot, DashDot and DashDotDot, which the library's
            ' chart draws as such, come out solid here.
            If dash = ChartDashStyle.Dash Then pen.DashStyle = DashStyle.Dash
            Return pen
        End Function

        Private Shared Function FormatValue(value As Double, format As String) As String
            If String.IsNullOrEmpty(format) Then Return value.ToString("0.##")
            If format.Contains("{") Then Return String.Format(format, value)
            Return value.ToString(format)
        End Function

        ''' <summary>The text under the X axis for a point.</summary>
        Private Shared Function PointText(p As DataPoint, index As Integer) As String
            If p.AxisLabel <> "" Then Return p.AxisLabel
            If p.XValue <> 0 Then Return p.XValue.ToString("0.##")
            Return (index + 1).ToString()
        End Function

        Private Shared Function Y(p As DataPoint) As Double
            If p.YValues Is Nothing OrElse p.YValues.Length = 0 Then Return 0
            Return p.YValues(0)
        End Function

        ''' <summary>Draws the whole chart into bounds (the screen or a printed page).</summary>
        Friend Sub Draw(g As Graphics, bounds As Rectangle)
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, bounds)
            End Using
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim rest = Rectangle.Inflate(bounds, -4, -4)

            For Each t In Titles
                If t.Text = "" Then Continue For
                Dim h = CInt(Math.Ceiling(g.MeasureString(t.Text, t.Font, Math.Max(1, rest.Width)).Height))
                Using fmt As New StringFormat() With {.Alignment = StringAlignment.Center}
                    g.DrawString(t.Text, t.Font, Brushes.Black, New RectangleF(rest.Left, rest.Top, rest.Width, h), fmt)
                End Using
                rest = New Rectangle(rest.Left, rest.Top + h + 2, rest.Width, Math.Max(0, rest.Height - h - 2))
            Next

            For Each legend In Legends
                rest = DrawLegend(g, legend, rest)
            Next

            Dim areas = ChartAreas.ToList()
            If areas.Count = 0 OrElse rest.Width < 20 OrElse rest.Height < 20 Then Return
            Dim areaHeight = rest.Height \ areas.Count
            For i = 0 To areas.Count - 1
                Dim r As New Rectangle(rest.Left, rest.Top + i * areaHeight, rest.Width, areaHeight)
                Dim area = areas(i)
                Dim members = Series.Where(Function(s) InArea(s, area)).ToList()
                If members.Count = 0 Then Continue For
                Dim pie = members.FirstOrDefault(Function(s) s.ChartType = SeriesChartType.Pie)
                If pie IsNot Nothing Then
                    DrawPie(g, pie, r)
                Else
                    DrawCartesian(g, area, members, r)
                End If
            Next
        End Sub

        Private Structure LegendEntry
            Public Text As String
            Public Color As Color
            Public IsLine As Boolean
        End Structure

        ''' <summary>Draws a legend on its docked side of rest and answers what is left.</summary>
        Private Function DrawLegend(g As Graphics, legend As Legend, rest As Rectangle) As Rectangle
            Dim entries As New List(Of LegendEntry)
            For Each s In Series
                If Not InLegend(s, legend) Then Continue For
                If s.ChartType = SeriesChartType.Pie Then
                    For i = 0 To s.Points.Count - 1
                        entries.Add(New LegendEntry With {.Text = PointText(s.Points(i), i), .Color = PaletteColor(i)})
                    Next
                Else
                    Dim isLine = s.ChartType = SeriesChartType.Line OrElse s.ChartType = SeriesChartType.Spline
                    entries.Add(New LegendEntry With {.Text = If(s.LegendText <> "", s.LegendText, s.Name), .Color = SeriesColor(s), .IsLine = isLine})
                End If
            Next
            If entries.Count = 0 Then Return rest

            Dim font = DefaultElementFont
            Dim lineHeight = CInt(Math.Ceiling(font.GetHeight(g))) + 4
            Const swatch = 14
            Dim widths = entries.Select(Function(en) swatch + 4 + CInt(Math.Ceiling(g.MeasureString(en.Text, font).Width)) + 10).ToList()

            ' Lay the entries out in rows (docked top or bottom) or in one column (left or right).
            Dim rows As New List(Of List(Of Integer))
            Dim horizontal = legend.Docking = Docking.Top OrElse legend.Docking = Docking.Bottom
            If horizontal Then
                Dim row As New List(Of Integer), used = 0
                For i = 0 To entries.Count - 1
                    If row.Count > 0 AndAlso used + widths(i) > rest.Width Then
                        rows.Add(row) : row = New List(Of Integer) : used = 0
                    End If
                    row.Add(i) : used += widths(i)
                Next
                rows.Add(row)
            Else
                For i = 0 To entries.Count - 1
                    rows.Add(New List(Of Integer) From {i})
                Next
            End If
            Dim boxWidth = If(horizontal, rest.Width, Math.Min(widths.Max(), rest.Width \ 3))
            Dim boxHeight = Math.Min(rows.Count * lineHeight, rest.Height)
            Dim box As Rectangle
            Select Case legend.Docking
                Case Docking.Top
                    box = New Rectangle(rest.Left, rest.Top, boxWidth, boxHeight)
                    rest = New Rectangle(rest.Left, rest.Top + boxHeight, rest.Width, rest.Height - boxHeight)
                Case Docking.Bottom
                    box = New Rectangle(rest.Left, rest.Bottom - boxHeight, boxWidth, boxHeight)
                    rest = New Rectangle(rest.Left, rest.Top, rest.Width, rest.Height - boxHeight)
                Case Docking.Left
                    box = New Rectangle(rest.Left, rest.Top, boxWidth, rest.Height)
                    rest = New Rectangle(rest.Left + boxWidth, rest.Top, rest.Width - boxWidth, rest.Height)
                Case Else
                    box = New Rectangle(rest.Right - boxWidth, rest.Top, boxWidth, rest.Height)
                    rest = New Rectangle(rest.Left, rest.Top, rest.Width - boxWidth, rest.Height)
            End Select

            Dim top = box.Top
            If Not horizontal Then top += Offset(box.Height - boxHeight, legend.Alignment)
            Using fmt As New StringFormat() With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                For r = 0 To rows.Count - 1
                    Dim rowWidth = rows(r).Sum(Function(i) widths(i))
                    Dim x = box.Left + If(horizontal, Offset(box.Width - rowWidth, legend.Alignment), 0)
                    Dim yTop = top + r * lineHeight
                    For Each i In rows(r)
                        Dim en = entries(i)
                        Dim mid = yTop + lineHeight \ 2
                        If en.IsLine Then
                            Using pen As New Pen(en.Color, 2)
                                g.DrawLine(pen, x, mid, x + swatch, mid)
                            End Using
                        Else
                            Using brush As New SolidBrush(en.Color)
                                g.FillRectangle(brush, x, mid - 5, swatch, 10)
                            End Using
                        End If
                        g.DrawString(en.Text, font, Brushes.Black, New RectangleF(x + swatch + 4, yTop + 2, Math.Max(1, Math.Min(widths(i), box.Right - x) - swatch - 4), lineHeight), fmt)
                        x += widths(i)
                    Next
                Next
            End Using
            Return rest
        End Function

        Private Shared Function Offset(space As Integer, alignment As StringAlignment) As Integer
            If space <= 0 Then Return 0
            Select Case alignment
                Case StringAlignment.Center : Return space \ 2
                Case StringAlignment.Far : Return space
                Case Else : Return 0
            End Select
        End Function

        Private Sub DrawPie(g As Graphics, s As Series, r As Rectangle)
            Dim values = s.Points.Select(Function(p) Math.Max(0, Y(p))).ToList()
            Dim total = values.Sum()
            Dim side = CInt(Math.Min(r.Width, r.Height) * 0.85)
            If total <= 0 OrElse side < 10 Then Return
            Dim pieRect As New Rectangle(r.Left + (r.Width - side) \ 2, r.Top + (r.Height - side) \ 2, side, side)
            Dim angle = -90.0F
            Using fmt As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                  labelBrush As New SolidBrush(s.LabelForeColor)
                For i = 0 To values.Count - 1
                    Dim sweep = CSng(values(i) / total * 360)
                    If sweep <= 0 Then Continue For
                    Using brush As New SolidBrush(PaletteColor(i))
                        g.FillPie(brush, pieRect, angle, sweep)
                    End Using
                    g.DrawPie(Pens.White, pieRect, angle, sweep)
                    Dim middle = (angle + sweep / 2) * Math.PI / 180
                    Dim cx = pieRect.Left + side / 2 + Math.Cos(middle) * side * 0.32
                    Dim cy = pieRect.Top + side / 2 + Math.Sin(middle) * side * 0.32
                    Dim text = If(s.IsValueShownAsLabel, FormatValue(values(i), s.LabelFormat), PointText(s.Points(i), i))
                    g.DrawString(text, s.Font, labelBrush, CSng(cx), CSng(cy), fmt)
                    angle += sweep
                Next
            End Using
        End Sub

        ''' <summary>A value axis: its range and steps, taken from the data or set on the axis.</summary>
        Private Class ValueScale
            Public Min As Double
            Public Max As Double
            Public StepSize As Double
            Public Top As Integer
            Public Bottom As Integer

            Public Function ToPixel(value As Double) As Single
                Dim v = Math.Max(Min, Math.Min(Max, value))
                Return CSng(Bottom - (v - Min) / (Max - Min) * (Bottom - Top))
            End Function

            Public Function Ticks() As List(Of Double)
                Dim list As New List(Of Double)
                Dim v = Math.Ceiling(Min / StepSize - 0.000001) * StepSize
                While v <= Max + StepSize * 0.000001 AndAlso list.Count < 50
                    list.Add(v)
                    v += StepSize
                End While
                Return list
            End Function
        End Class

        Private Shared Function NiceStep(range As Double) As Double
            Dim rough = range / 5
            Dim power = Math.Pow(10, Math.Floor(Math.Log10(rough)))
            For Each f In {1.0, 2.0, 2.5, 5.0, 10.0}
                If f * power >= rough Then Return f * power
            Next
            Return 10 * power
        End Function

        Private Function MakeScale(series As List(Of Series), axis As Axis, categories As Integer) As ValueScale
            Dim lo = 0.0, hi = 0.0
            For Each s In series.Where(Function(x) x.ChartType <> SeriesChartType.StackedColumn)
                For Each p In s.Points
                    lo = Math.Min(lo, Y(p)) : hi = Math.Max(hi, Y(p))
                Next
            Next
            Dim stacked = series.Where(Function(x) x.ChartType = SeriesChartType.StackedColumn).ToList()
            For i = 0 To categories - 1
                Dim up = 0.0, down = 0.0
                For Each s In stacked
                    If i < s.Points.Count Then
                        Dim v = Y(s.Points(i))
                        If v >= 0 Then up += v Else down += v
                    End If
                Next
                lo = Math.Min(lo, down) : hi = Math.Max(hi, up)
            Next
            If Not Double.IsNaN(axis.Minimum) Then lo = axis.Minimum
            If Not Double.IsNaN(axis.Maximum) Then hi = axis.Maximum
            If hi <= lo Then hi = lo + 1
            Dim scale As New ValueScale With {.StepSize = NiceStep(hi - lo)}
            scale.Min = If(Double.IsNaN(axis.Minimum), Math.Floor(lo / scale.StepSize) * scale.StepSize, lo)
            scale.Max = If(Double.IsNaN(axis.Maximum), Math.Ceiling(hi / scale.StepSize) * scale.StepSize, hi)
            If scale.Max <= scale.Min Then scale.Max = scale.Min + scale.StepSize
            Return scale
        End Function

        Private Sub DrawCartesian(g As Graphics, area As ChartArea, list As List(Of Series), r As Rectangle)
            Dim categories = Math.Max(1, list.Max(Function(s) s.Points.Count))
            Dim labels(categories - 1) As String
            For i = 0 To categories - 1
                Dim index = i
                Dim withPoint = list.Where(Function(s) index < s.Points.Count).Select(Function(s) s.Points(index)).ToList()
                Dim named = withPoint.FirstOrDefault(Function(p) p.AxisLabel <> "")
                labels(i) = If(named IsNot Nothing, named.AxisLabel,
                               If(withPoint.Count > 0, PointText(withPoint.First(), i), ""))
            Next

            Dim primary = list.Where(Function(s) s.YAxisType = AxisType.Primary).ToList()
            Dim secondary = list.Where(Function(s) s.YAxisType = AxisType.Secondary).ToList()
            Dim leftScale = MakeScale(primary, area.AxisY, categories)
            Dim rightScale = If(secondary.Count > 0, MakeScale(secondary, area.AxisY2, categories), Nothing)

            Dim yFont = area.AxisY.LabelStyle.Font, y2Font = area.AxisY2.LabelStyle.Font, xFont = area.AxisX.LabelStyle.Font
            ' Value-axis labels here always use the fixed format "#,##0.##". The library's chart
            ' applies the axis's LabelStyle.Format instead.
            Dim leftWidth = leftScale.Ticks().Max(Function(t) g.MeasureString(FormatValue(t, "#,##0.##"), yFont).Width)
            Dim rightWidth = If(rightScale Is Nothing, 8.0F, rightScale.Ticks().Max(Function(t) g.MeasureString(FormatValue(t, "#,##0.##"), y2Font).Width) + 6)
            Dim xHeight = xFont.GetHeight(g) + 6
            Dim topSpace = DefaultElementFont.GetHeight(g) + 4
            Dim plot As New Rectangle(r.Left + CInt(leftWidth) + 6, r.Top + CInt(topSpace),
                                      r.Width - CInt(leftWidth) - 6 - CInt(rightWidth), r.Height - CInt(topSpace) - CInt(xHeight))
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            leftScale.Top = plot.Top : leftScale.Bottom = plot.Bottom
            If rightScale IsNot Nothing Then rightScale.Top = plot.Top : rightScale.Bottom = plot.Bottom

            Dim slot = plot.Width / categories
            Dim center = Function(i As Integer) CSng(plot.Left + (i + 0.5) * slot)

            ' Grid, axes and their labels.
            Using gridPen = PenFor(area.AxisY.MajorGrid.LineColor, 1, area.AxisY.MajorGrid.LineDashStyle),
                  xGridPen = PenFor(area.AxisX.MajorGrid.LineColor, 1, area.AxisX.MajorGrid.LineDashStyle),
                  tickPen = PenFor(area.AxisY.MajorTickMark.LineColor, 1, ChartDashStyle.Solid),
                  xTickPen = PenFor(area.AxisX.MajorTickMark.LineColor, 1, ChartDashStyle.Solid),
                  right As New StringFormat() With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center},
                  left As New StringFormat() With {.Alignment = StringAlignment.Near, .LineAlignment = StringAlignment.Center},
                  middle As New StringFormat() With {.Alignment = StringAlignment.Center}
                For Each t In leftScale.Ticks()
                    Dim py = leftScale.ToPixel(t)
                    g.DrawLine(gridPen, plot.Left, py, plot.Right, py)
                    g.DrawLine(tickPen, plot.Left - 4, py, plot.Left, py)
                    g.DrawString(FormatValue(t, "#,##0.##"), yFont, Brushes.Black, plot.Left - 5, py, right)
                Next
                Dim labelWidth = labels.Max(Function(l) g.MeasureString(l, xFont).Width) + 4
                Dim every = Math.Max(1, CInt(Math.Ceiling(labelWidth / slot)))
                For i = 0 To categories - 1
                    Dim px = center(i)
                    g.DrawLine(xGridPen, px, plot.Top, px, plot.Bottom)
                    g.DrawLine(xTickPen, px, plot.Bottom, px, plot.Bottom + 4)
                    If i Mod every = 0 Then g.DrawString(labels(i), xFont, Brushes.Black, px, plot.Bottom + 4, middle)
                Next
                Using axisPen As New Pen(area.AxisY.LineColor)
                    g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                End Using
                Using axisPen As New Pen(area.AxisX.LineColor)
                    g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                End Using
                If rightScale IsNot Nothing Then
                    Using axisPen As New Pen(area.AxisY2.LineColor), tick2Pen = PenFor(area.AxisY2.MajorTickMark.LineColor, 1, ChartDashStyle.Solid)
                        g.DrawLine(axisPen, plot.Right, plot.Top, plot.Right, plot.Bottom)
                        For Each t In rightScale.Ticks()
                            Dim py = rightScale.ToPixel(t)
                            g.DrawLine(tick2Pen, plot.Right, py, plot.Right + 4, py)
                            g.DrawString(FormatValue(t, "#,##0.##"), y2Font, Brushes.Black, plot.Right + 5, py, left)
                        Next
                    End Using
                End If
            End Using

            ' Column slots: one per column series, one shared by all stacked columns.
            Dim slots As New List(Of Series)
            Dim stackedSlot = -1
            For Each s In list
                If s.ChartType = SeriesChartType.Column Then
                    slots.Add(s)
                ElseIf s.ChartType = SeriesChartType.StackedColumn AndAlso stackedSlot < 0 Then
                    stackedSlot = slots.Count
                    slots.Add(s)
                End If
            Next
            Dim columnWidth = CSng(If(slots.Count > 0, slot * 0.8 / slots.Count, 0))
            Dim stackUp(categories - 1) As Double, stackDown(categories - 1) As Double

            Dim previousClip = g.Clip
            g.SetClip(Rectangle.Inflate(plot, 0, CInt(topSpace)))
            Using labelFormat As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Far}
                For Each s In list
                    Dim scale = If(s.YAxisType = AxisType.Secondary AndAlso rightScale IsNot Nothing, rightScale, leftScale)
                    Dim color = SeriesColor(s)
                    Dim zero = scale.ToPixel(0)
                    Dim labelAt As New List(Of Tuple(Of PointF, Double))
                    Select Case s.ChartType
                        Case SeriesChartType.Column, SeriesChartType.StackedColumn
                            Dim index = If(s.ChartType = SeriesChartType.Column, slots.IndexOf(s), stackedSlot)
                            Using brush As New SolidBrush(color)
                                For i = 0 To Math.Min(s.Points.Count, categories) - 1
                                    Dim v = Y(s.Points(i))
                                    Dim x = CSng(plot.Left + i * slot + slot * 0.1 + index * columnWidth)
                                    Dim baseValue = 0.0
                                    If s.ChartType = SeriesChartType.StackedColumn Then
                                        baseValue = If(v >= 0, stackUp(i), stackDown(i))
                                        If v >= 0 Then stackUp(i) += v Else stackDown(i) += v
                                    End If
                                    Dim y1 = scale.ToPixel(baseValue), y2 = scale.ToPixel(baseValue + v)
                                    g.FillRectangle(brush, x, Math.Min(y1, y2), Math.Max(1, columnWidth - 1), Math.Abs(y2 - y1))
                                    If s.ChartType = SeriesChartType.StackedColumn Then
                                        labelAt.Add(Tuple.Create(New PointF(x + columnWidth / 2, (y1 + y2) / 2 + s.Font.GetHeight(g) / 2), v))
                                    Else
                                        labelAt.Add(Tuple.Create(New PointF(x + columnWidth / 2, Math.Min(y1, y2) - 1), v))
                                    End If
                                Next
                            End Using
                        ' Every chart type not handled above ends up in this branch. Area and
                        ' SplineArea are filled, and Line draws straight segments. Any other type
                        ' with more than one point, such as Point or Bar, is drawn as a spline.
                        ' The library's chart draws each of those types in its own way, for
                        ' example Point as markers only.
                        Case Else
                            Dim points = Enumerable.Range(0, Math.Min(s.Points.Count, categories)).
                                Select(Function(i) New PointF(center(i), scale.ToPixel(Y(s.Points(i))))).ToArray()
                            If points.Length = 0 Then Continue For
                            Using pen = PenFor(color, s.BorderWidth, s.BorderDashStyle)
                                Dim isArea = s.ChartType = SeriesChartType.SplineArea OrElse s.ChartType = SeriesChartType.Area
                                If isArea AndAlso points.Length > 1 Then
                                    Using path As New GraphicsPath(), brush As New SolidBrush(color)
                                        If s.ChartType = SeriesChartType.Area Then path.AddLines(points) Else path.AddCurve(points, 0.5F)
                                        path.AddLine(points.Last().X, points.Last().Y, points.Last().X, zero)
                                        path.AddLine(points.Last().X, zero, points.First().X, zero)
                                        path.CloseFigure()
                                        g.FillPath(brush, path)
                                    End Using
                                    If s.ChartType = SeriesChartType.Area Then g.DrawLines(pen, points) Else g.DrawCurve(pen, points, 0.5F)
                                ElseIf s.ChartType = SeriesChartType.Line AndAlso points.Length > 1 Then
                                    g.DrawLines(pen, points)
                                ElseIf points.Length > 1 Then
                                    g.DrawCurve(pen, points, 0.5F)
                                End If
                            End Using
                            ' Markers are drawn only for Circle here, or for a lone point. The
                            ' library's chart also draws its other marker styles, such as Square
                            ' and Diamond.
                            If s.MarkerStyle = MarkerStyle.Circle OrElse points.Length = 1 Then
                                Dim size = Math.Max(3, s.MarkerSize)
                                Using brush As New SolidBrush(System.Drawing.Color.FromArgb(255, color))
                                    For Each p In points
                                        g.FillEllipse(brush, p.X - size / 2.0F, p.Y - size / 2.0F, size, size)
                                    Next
                                End Using
                            End If
                            For i = 0 To points.Length - 1
                                labelAt.Add(Tuple.Create(New PointF(points(i).X, points(i).Y - Math.Max(3, s.MarkerSize) / 2.0F - 1), Y(s.Points(i))))
                            Next
                    End Select
                    If s.IsValueShownAsLabel Then
                        Using brush As New SolidBrush(s.LabelForeColor)
                            For Each l In labelAt
                                g.DrawString(FormatValue(l.Item2, s.LabelFormat), s.Font, brush, l.Item1, labelFormat)
                            Next
                        End Using
                    End If
                Next
            End Using
            g.Clip = previousClip
        End Sub

    End Class

End Namespace
