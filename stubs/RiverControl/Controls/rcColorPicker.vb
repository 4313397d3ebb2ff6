' Stands in for rcColorPicker of the maker's RiverControl library (not served anywhere), written
' from its callers in src/: a button that shows a colour swatch beside its text and lets the user
' pick another colour; the program stores the colour as an ARGB number.
Namespace RiverControl
    Public Class rcColorPicker
        Inherits Button

        ' Until a caller sets one, the colour is the text's (the text-colour pickers set none).
        Private mColor As Color = Color.Black

        ''' <summary>The button's text, beside the swatch.</summary>
        Public Property fnSetText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        ''' <summary>The colour as an ARGB number.</summary>
        Public Function fnGetColor() As Integer
            Return mColor.ToArgb()
        End Function

        Public Sub fnSetColor(intArgb As Integer)
            fnSetColorCol(Color.FromArgb(intArgb))
        End Sub

        Public Sub fnSetColorCol(clr As Color)
            mColor = clr
            Invalidate()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Using dlg As New ColorDialog()
                dlg.Color = mColor
                dlg.FullOpen = True
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then fnSetColorCol(dlg.Color)
            End Using
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim intSize As Integer = Math.Max(4, Height - 10)
            Dim rc As New Rectangle(5, (Height - intSize) \ 2, intSize, intSize)
            Using br As New SolidBrush(mColor)
                e.Graphics.FillRectangle(br, rc)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, rc)
        End Sub
    End Class
End Namespace
