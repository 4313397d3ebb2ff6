' Stands in for rcDottedLine of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a separator line. The designers give it its dotted look as a background
' image, which the control tiles.
Namespace RiverControl
    Public Class rcDottedLine
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            TabStop = False
            BackgroundImageLayout = ImageLayout.Tile
        End Sub
    End Class
End Namespace
