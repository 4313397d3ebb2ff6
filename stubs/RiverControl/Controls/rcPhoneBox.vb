' Stands in for rcPhoneBox of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a box for a phone number (a UserControl around a TextBox, so that it can
' take a transparent BackColor as the designers give it) that takes digits and hyphens and gives
' the number back with or without its hyphens.
Namespace RiverControl
    Public Class rcPhoneBox
        Inherits UserControl

        Public Enum NumberType
            [휴대폰번호]
        End Enum

        Private ReadOnly txtNumber As New TextBox()

        Public Sub New()
            txtNumber.Dock = DockStyle.Fill
            AddHandler txtNumber.KeyPress, AddressOf Number_KeyPress
            AddHandler txtNumber.TextChanged, Sub(sender As Object, e As EventArgs) OnTextChanged(e)
            Controls.Add(txtNumber)
        End Sub

        ''' <summary>Kept for the designers; the number is typed whole, area code included.</summary>
        Public Property fnSetAreaNumberTF As Boolean

        ''' <summary>Kept for the designers: the kind of number the box is for.</summary>
        Public Property fnSetAreaNumberType As NumberType

        ''' <summary>The number as typed.</summary>
        Public Overrides Property Text As String
            Get
                Return If(txtNumber Is Nothing, "", txtNumber.Text)
            End Get
            Set(value As String)
                If txtNumber IsNot Nothing Then txtNumber.Text = value
            End Set
        End Property

        ''' <summary>The number as typed (blnHyphen) or as its digits alone.</summary>
        Public Function fnGetNumber(blnHyphen As Boolean) As String
            If blnHyphen Then Return txtNumber.Text.Trim()
            Return New String(txtNumber.Text.Where(Function(ch) Char.IsDigit(ch)).ToArray())
        End Function

        Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c Then e.Handled = True
        End Sub
    End Class
End Namespace
