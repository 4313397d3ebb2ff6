' Stands in for rcCommentLabel of the maker's RiverControl library (not served anywhere), written
' from its callers in src/: a Label for a note under a setting, its text set as fnSetText.
Namespace RiverControl
    Public Class rcCommentLabel
        Inherits Label

        Public Sub New()
            ForeColor = SystemColors.GrayText
        End Sub

        Public Property fnSetText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace
