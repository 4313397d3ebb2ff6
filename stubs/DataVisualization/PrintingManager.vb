' Stand-in for the framework's charting library (System.Windows.Forms.DataVisualization), which
' Mono doesn't implement: a chart's printing, which draws the chart on the page of its own print
' document, scaled into the page's margins, and its print preview, whose print button prints it.

Imports System.Drawing.Printing

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class PrintingManager

        Private ReadOnly chart As Chart

        Friend Sub New(chart As Chart)
            Me.chart = chart
            PrintDocument = New PrintDocument()
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        Public Property PrintDocument As PrintDocument

        ''' <summary>Shows the chart's print document in a print preview window whose print button prints it.</summary>
        Public Sub PrintPreview()
            Using dialog As New PrintPreviewDialog()
                ' Mono's preview keeps a controller that an earlier preview left on the document, and then shows no page.
                PrintDocument.PrintController = New StandardPrintController()
                dialog.Document = PrintDocument
                ' Mono's preview answers its print button (the first of its tool bar) with a console line only.
                For Each bar As ToolBar In dialog.Controls.OfType(Of ToolBar)()
                    AddHandler bar.ButtonClick, Sub(s, e)
                                                    If bar.Buttons.IndexOf(e.Button) <> 0 Then Exit Sub
                                                    Dim controller = PrintDocument.PrintController
                                                    PrintDocument.PrintController = New StandardPrintController()
                                                    PrintDocument.Print()
                                                    PrintDocument.PrintController = controller
                                                End Sub
                Next
                dialog.ShowDialog()
            End Using
        End Sub

        ' Mono's printer page (its clip bounds empty) measures in points and draws text only through a
        ' transform: the page's hundredths of an inch are made points, as RiverControl's print does.
        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            If e.Graphics.VisibleClipBounds.IsEmpty Then e.Graphics.PageUnit = GraphicsUnit.Point : e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
            Dim size = If(chart.Width > 0 AndAlso chart.Height > 0, chart.Size, New Size(600, 400))
            Dim margins = e.MarginBounds
            Dim scale = Math.Min(margins.Width / size.Width, margins.Height / size.Height)
            Dim state = e.Graphics.Save()
            e.Graphics.TranslateTransform(margins.Left, margins.Top)
            e.Graphics.ScaleTransform(CSng(scale), CSng(scale))
            chart.Draw(e.Graphics, New Rectangle(Point.Empty, size))
            e.Graphics.Restore(state)
            e.HasMorePages = False
        End Sub

    End Class

End Namespace
