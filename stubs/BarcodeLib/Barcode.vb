' Stand-in for the BarcodeLib barcode library (not served by NuGet), written from its callers in
' src/ (PrintForm's product labels). Encoding and drawing are handed on to the served ZXing.Net
' package, whose ITF writer encodes Interleaved 2 of 5 (an even number of digits; other data
' throws ArgumentException). ZXing centres the bars in the image, which is AlignmentPositions.CENTER.

Imports ZXing
Imports ZXing.Common
Imports ZXing.Rendering

Namespace Global.BarcodeLib

    Public Enum TYPE
        Interleaved2of5
    End Enum

    Public Enum AlignmentPositions
        CENTER
    End Enum

    Public Class Barcode

        Public Property Alignment As AlignmentPositions = AlignmentPositions.CENTER

        ''' <summary>True: the data is printed as text under the bars.</summary>
        Public Property IncludeLabel As Boolean = True

        ''' <summary>Draws the data as a barcode of the given type on an image of the given size in pixels.</summary>
        Public Function Encode(iType As TYPE, StringToEncode As String, ForeColor As Color, BackColor As Color, Width As Integer, Height As Integer) As Image
            Dim writer As New BarcodeWriter With {
                .Format = BarcodeFormat.ITF,
                .Options = New EncodingOptions With {.Width = Width, .Height = Height, .Margin = 0, .PureBarcode = Not IncludeLabel},
                .Renderer = New BitmapRenderer With {.Foreground = ForeColor, .Background = BackColor}
            }
            Return writer.Write(StringToEncode)
        End Function

    End Class

End Namespace
