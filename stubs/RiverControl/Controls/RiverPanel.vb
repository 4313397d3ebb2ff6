' Stands in for RiverPanel of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a Panel filled with a vertical gradient, with an outline and rounded corners.
Imports System.Drawing.Drawing2D

Namespace RiverControl
    Public Class RiverPanel
        Inherits Panel

        Private mDiameter As Integer
        Private mGradientColor As Color = Color.Empty
        Private mGradientColorEnd As Color = Color.Empty
        Private mOutLineColor As Color = Color.Empty

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>Diameter of the rounded corners; 0 for square ones.</summary>
        Public Property fnSetDiameter As Integer
            Get
                Return mDiameter
            End Get
            Set(value As Integer)
                mDiameter = Math.Max(0, value)
                Invalidate()
            End Set
        End Property

        ''' <summary>Colour at the top of the fill.</summary>
        Public Property fnSetGradientColor As Color
            Get
                Return mGradientColor
            End Get
            Set(value As Color)
                mGradientColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Colour at the bottom of the fill.</summary>
        Public Property fnSetGradientColorEnd As Color
            Get
                Return mGradientColorEnd
            End Get
            Set(value As Color)
                mGradientColorEnd = value
                Invalidate()
            End Set
        End Property

        Public Property fnSetOutLineColor As Color
            Get
                Return mOutLineColor
            End Get
            Set(value As Color)
                mOutLineColor = value
                Invalidate()
            End Set
        End Property

        Private Function GetPath(rc As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(mDiameter, Math.Min(rc.Width, rc.Height))
            If d < 2 Then
                path.AddRectangle(rc)
            Else
                path.AddArc(rc.Left, rc.Top, d, d, 180, 90)
                path.AddArc(rc.Right - d, rc.Top, d, d, 270, 90)
                path.AddArc(rc.Right - d, rc.Bottom - d, d, d, 0, 90)
                path.AddArc(rc.Left, rc.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If Width < 2 OrElse Height < 2 Then Return
            Dim g As Graphics = e.Graphics
            Dim rcFill As New Rectangle(0, 0, Width - 1, Height - 1)
            If mDiameter >= 2 Then g.SmoothingMode = SmoothingMode.AntiAlias
            Using path As GraphicsPath = GetPath(rcFill)
                If Not mGradientColor.IsEmpty OrElse Not mGradientColorEnd.IsEmpty Then
                    Dim c1 As Color = If(mGradientColor.IsEmpty, mGradientColorEnd, mGradientColor)
                    Dim c2 As Color = If(mGradientColorEnd.IsEmpty, mGradientColor, mGradientColorEnd)
                    Using br As New LinearGradientBrush(New Rectangle(0, 0, Width, Height), c1, c2, LinearGradientMode.Vertical)
                        g.FillPath(br, path)
                    End Using
                End If
                If Not mOutLineColor.IsEmpty Then
                    Using pen As New Pen(mOutLineColor)
                        g.DrawPath(pen, path)
                    End Using
                End If
            End Using
            g.SmoothingMode = SmoothingMode.Default
        End Sub
    End Class
End Namespace
