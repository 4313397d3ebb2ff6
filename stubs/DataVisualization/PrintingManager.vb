' Stand-in for the framework's charting library (System.Windows.Forms.DataVisualization), which
' Mono doesn't implement: a chart's printing, which draws the chart on the page of its own print
' document, scaled into the page's margins.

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

        ''' <summary>Shows the chart's print document in a print preview window.</summary>
        Public Sub PrintPreview()
            Using dialog As New PrintPreviewDialog()
                dialog.Document = PrintDocument
                dialog.ShowDialog()
            End Using
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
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
