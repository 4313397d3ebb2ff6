' Stands in for rcStatusLabel of the maker's RiverControl library (not served anywhere), written
' from its callers in src/: the count line under a list, up to five texts shown side by side.
Namespace RiverControl
    Public Class rcStatusLabel
        Inherits Label

        Private ReadOnly mTexts(4) As String

        Public Sub New()
            AutoSize = False
            TextAlign = ContentAlignment.MiddleLeft
            fnClear()
        End Sub

        Public Sub fnClear()
            For i As Integer = 0 To mTexts.Length - 1
                mTexts(i) = ""
            Next
            ShowTexts()
        End Sub

        Public Sub fnSetText1(strText As String)
            SetPart(0, strText)
        End Sub

        Public Sub fnSetText2(strText As String)
            SetPart(1, strText)
        End Sub

        Public Sub fnSetText3(strText As String)
            SetPart(2, strText)
        End Sub

        Public Sub fnSetText4(strText As String)
            SetPart(3, strText)
        End Sub

        Public Sub fnSetText5(strText As String)
            SetPart(4, strText)
        End Sub

        Private Sub SetPart(idx As Integer, strText As String)
            mTexts(idx) = If(strText, "")
            ShowTexts()
        End Sub

        Private Sub ShowTexts()
            Text = String.Join("   |   ", mTexts.Where(Function(s) s.Length > 0))
        End Sub
    End Class
End Namespace
