' Stands in for rcPhoneBox of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a TextBox for a phone number that takes digits and hyphens and gives the
' number back with or without its hyphens.
Namespace RiverControl
    Public Class rcPhoneBox
        Inherits TextBox

        Public Enum NumberType
            [휴대폰번호]
        End Enum

        ''' <summary>Kept for the designers; the number is typed whole, area code included.</summary>
        Public Property fnSetAreaNumberTF As Boolean

        ''' <summary>Kept for the designers: the kind of number the box is for.</summary>
        Public Property fnSetAreaNumberType As NumberType

        ''' <summary>The number as typed (blnHyphen) or as its digits alone.</summary>
        Public Function fnGetNumber(blnHyphen As Boolean) As String
            If blnHyphen Then Return Text.Trim()
            Return New String(Text.Where(Function(ch) Char.IsDigit(ch)).ToArray())
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class
End Namespace
