' Stand-in for the maker's schedule library (RiverSchedule), written from its callers in src/:
' what the day and month schedule controls share. They paint the appointments they are given,
' show an entry's Contents as a tooltip, and raise the schedule events on the mouse:
' click on an entry = AppointmentSelected, double-click on an entry = AppointmentEdit,
' click on an empty place = SlotSelected, double-click on an empty place = AppointmentCreate,
' drag of an entry to another place = AppointmentMove. Print shows the whole schedule in a preview whose print button prints it.

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports RiverSchedule.Data
Imports RiverSchedule.Events

Namespace Global.RiverSchedule

    Public MustInherit Class ScheduleControlBase
        Inherits ScrollableControl
        Implements ISupportInitialize

        Public Event AppointmentSelected(sender As Object, e As AppointmentEditEventArgs)
        Public Event AppointmentEdit(sender As Object, e As AppointmentEditEventArgs)
        Public Event AppointmentCreate(sender As Object, e As AppointmentCreateEventArgs)
        Public Event AppointmentMove(sender As Object, e As AppointmentMoveEventArgs)
        Public Event SlotSelected(sender As Object, e As SlotEventArgs)

        ''' <summary>Where each entry was last painted on screen, in content coordinates, topmost last. Entries that are not Focusable take no clicks: the place under them does.</summary>
        Protected Class HitArea
            Public Bounds As Rectangle
            Public Appointment As Appointment
        End Class

        Private _date As Date = Date.Today
        Private _appointments As New AppointmentList
        Private hitAreas As New List(Of HitArea)
        Private ReadOnly tip As New ToolTip()
        Private tipAppointment As Appointment
        Private dragAppointment As Appointment
        Private dragStart As Point
        Private dragging As Boolean

        Protected Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = Color.White
        End Sub

        ''' <summary>The day shown first (day views) or a day of the month shown (month view).</summary>
        Public Property [Date] As Date
            Get
                Return _date
            End Get
            Set(value As Date)
                _date = value
                Invalidate()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)>
        Public Property Appointments As AppointmentList
            Get
                Return _appointments
            End Get
            Set(value As AppointmentList)
                _appointments = If(value, New AppointmentList)
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Paints the whole schedule at the given size; records where the entries went when hits is given.</summary>
        Protected MustOverride Sub PaintContent(g As Graphics, area As Size, hits As List(Of HitArea))

        ''' <summary>The date (and time) of the empty place at a content point, with the header of its column; Nothing outside the grid.</summary>
        Protected MustOverride Function SlotAt(p As Point, ByRef headerText As String) As Date?

        ''' <summary>The start that an entry dropped on the place at a content point gets.</summary>
        Protected Overridable Function DropDate(appointment As Appointment, slot As Date) As Date
            Return slot
        End Function

        ''' <summary>A click on an empty place; the month view remembers the day.</summary>
        Protected Overridable Sub OnSlotClicked(slot As Date)
        End Sub

        ''' <summary>The size the schedule is painted at: the client area, or larger where it needs more room.</summary>
        Protected ReadOnly Property ContentSize As Size
            Get
                Return New Size(Math.Max(ClientSize.Width, AutoScrollMinSize.Width), Math.Max(ClientSize.Height, AutoScrollMinSize.Height))
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim hits As New List(Of HitArea)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            PaintContent(e.Graphics, ContentSize, hits)
            hitAreas = hits
        End Sub

        Private Function ToContent(p As Point) As Point
            Return New Point(p.X - AutoScrollPosition.X, p.Y - AutoScrollPosition.Y)
        End Function

        Private Function AppointmentAt(p As Point) As Appointment
            Dim c As Point = ToContent(p)
            For i As Integer = hitAreas.Count - 1 To 0 Step -1
                If hitAreas(i).Appointment.Focusable AndAlso hitAreas(i).Bounds.Contains(c) Then Return hitAreas(i).Appointment
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim appt As Appointment = AppointmentAt(e.Location)
            If appt IsNot Nothing Then
                If e.Button = MouseButtons.Left Then
                    dragAppointment = appt
                    dragStart = e.Location
                    dragging = False
                End If
                RaiseEvent AppointmentSelected(Me, New AppointmentEditEventArgs(appt))
            Else
                Dim header As String = ""
                Dim slot As Date? = SlotAt(ToContent(e.Location), header)
                If slot.HasValue Then
                    OnSlotClicked(slot.Value)
                    RaiseEvent SlotSelected(Me, New SlotEventArgs(slot, header))
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragAppointment IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                If Not dragging AndAlso (Math.Abs(e.X - dragStart.X) > SystemInformation.DragSize.Width \ 2 OrElse
                                         Math.Abs(e.Y - dragStart.Y) > SystemInformation.DragSize.Height \ 2) Then
                    dragging = True
                    Cursor = Cursors.SizeAll
                    tip.SetToolTip(Me, "")
                End If
                Return
            End If
            Dim appt As Appointment = AppointmentAt(e.Location)
            If appt IsNot tipAppointment Then
                tipAppointment = appt
                tip.SetToolTip(Me, If(appt Is Nothing, "", appt.Contents))
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim appt As Appointment = dragAppointment
            Dim moved As Boolean = dragging
            dragAppointment = Nothing
            dragging = False
            Cursor = Cursors.Default
            If appt Is Nothing OrElse Not moved Then Return

            Dim header As String = ""
            Dim slot As Date? = SlotAt(ToContent(e.Location), header)
            If Not slot.HasValue Then Return
            Dim newDate As Date = DropDate(appt, slot.Value)
            If newDate <> appt.DateStart OrElse header <> appt.HeaderText Then
                RaiseEvent AppointmentMove(Me, New AppointmentMoveEventArgs(appt, newDate, header))
            End If
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim appt As Appointment = AppointmentAt(e.Location)
            If appt IsNot Nothing Then
                RaiseEvent AppointmentEdit(Me, New AppointmentEditEventArgs(appt))
            Else
                Dim header As String = ""
                Dim slot As Date? = SlotAt(ToContent(e.Location), header)
                If slot.HasValue Then RaiseEvent AppointmentCreate(Me, New AppointmentCreateEventArgs(slot, header))
            End If
        End Sub

        ''' <summary>Prints the whole schedule on one page, under the title, after a preview.</summary>
        Public Sub Print(Optional title As String = "")
            Using doc As New PrintDocument()
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Mono's printer page (its clip bounds empty) measures in points and draws text only through a transform: the page's hundredths of an inch are made points.
                        If e.Graphics.VisibleClipBounds.IsEmpty Then e.Graphics.PageUnit = GraphicsUnit.Point : e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
                        Dim bounds As Rectangle = e.MarginBounds
                        Dim top As Integer = bounds.Top
                        If title.Length > 0 Then
                            Using titleFont As New Font(Font.FontFamily, 14, FontStyle.Bold)
                                e.Graphics.DrawString(title, titleFont, Brushes.Black, bounds.Left, top)
                                top += CInt(titleFont.GetHeight(e.Graphics)) + 10
                            End Using
                        End If
                        Dim area As Size = ContentSize
                        Using bmp As New Bitmap(area.Width, area.Height)
                            Using g As Graphics = Graphics.FromImage(bmp)
                                g.Clear(BackColor)
                                PaintContent(g, area, Nothing)
                            End Using
                            Dim scale As Double = Math.Min(bounds.Width / area.Width, (bounds.Bottom - top) / area.Height)
                            e.Graphics.DrawImage(bmp, New Rectangle(bounds.Left, top, CInt(area.Width * scale), CInt(area.Height * scale)))
                        End Using
                    End Sub
                Using preview As New PrintPreviewDialog()
                    preview.Document = doc
                    ' Mono's preview answers its print button (the first of its tool bar) with a console line only.
                    For Each bar As ToolBar In preview.Controls.OfType(Of ToolBar)()
                        AddHandler bar.ButtonClick, Sub(s, e)
                                                        If bar.Buttons.IndexOf(e.Button) <> 0 Then Exit Sub
                                                        doc.PrintController = New StandardPrintController
                                                        doc.Print()
                                                    End Sub
                    Next
                    preview.ShowDialog(FindForm())
                End Using
            End Using
        End Sub

        ''' <summary>Draws one entry: light fill, a bar and border in the block colour, the icon and the subject.</summary>
        Protected Sub DrawAppointment(g As Graphics, appt As Appointment, r As Rectangle)
            If r.Width < 2 OrElse r.Height < 2 Then Return
            g.FillRectangle(If(appt.ColorBlockBrushLight, Brushes.White), r)
            Dim block As Brush = If(appt.ColorBlockBrush, Brushes.Gainsboro)
            g.FillRectangle(block, New Rectangle(r.X, r.Y, Math.Min(4, r.Width), r.Height))
            Using pen As New Pen(block)
                g.DrawRectangle(pen, r.X, r.Y, r.Width - 1, r.Height - 1)
            End Using
            Dim x As Integer = r.X + 6
            If appt.IconImage IsNot Nothing Then
                Dim side As Integer = Math.Min(16, r.Height - 2)
                If side > 0 Then g.DrawImage(appt.IconImage, New Rectangle(x, r.Y + 1, side, side))
                x += side + 2
            End If
            Dim textArea As New RectangleF(x, r.Y + 1, Math.Max(0, r.Right - x - 1), r.Height - 1)
            Using sf As New StringFormat(If(r.Height < 2 * Font.Height, StringFormatFlags.NoWrap, CType(0, StringFormatFlags)))
                sf.Trimming = StringTrimming.EllipsisCharacter
                g.DrawString(If(appt.Subject, ""), Font, If(appt.ColorTextBrush, Brushes.Black), textArea, sf)
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
