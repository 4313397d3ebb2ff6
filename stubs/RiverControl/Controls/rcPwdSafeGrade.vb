' Stands in for rcPwdSafeGrade of the maker's RiverControl library (not served anywhere), written
' from its callers in src/: a gauge beside a password box that shows, in three bars, how safe the
' typed password is (its length and the kinds of characters in it), and turns red while the
' confirmation box holds a different password.
Namespace RiverControl
    Public Class rcPwdSafeGrade
        Inherits Control

        Private mTextBox As TextBox
        Private mTextBoxPwd As TextBox

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            SetStyle(ControlStyles.Selectable, False)
        End Sub

        ''' <summary>The password box whose text is graded.</summary>
        Public Property SetTextBox As TextBox
            Get
                Return mTextBox
            End Get
            Set(value As TextBox)
                If mTextBox IsNot Nothing Then RemoveHandler mTextBox.TextChanged, AddressOf Watched_TextChanged
                mTextBox = value
                If mTextBox IsNot Nothing Then AddHandler mTextBox.TextChanged, AddressOf Watched_TextChanged
                Invalidate()
            End Set
        End Property

        ''' <summary>The box where the password is typed again.</summary>
        Public Property SetTextBoxPwd As TextBox
            Get
                Return mTextBoxPwd
            End Get
            Set(value As TextBox)
                If mTextBoxPwd IsNot Nothing Then RemoveHandler mTextBoxPwd.TextChanged, AddressOf Watched_TextChanged
                mTextBoxPwd = value
                If mTextBoxPwd IsNot Nothing Then AddHandler mTextBoxPwd.TextChanged, AddressOf Watched_TextChanged
                Invalidate()
            End Set
        End Property

        Private Sub Watched_TextChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        ' 0: empty; 1: shorter than 8 or of one kind of character; 3: 10 or more characters of
        ' three kinds or more; 2: the rest.
        Private Function Grade(strPwd As String) As Integer
            If strPwd.Length = 0 Then Return 0
            Dim intKinds As Integer = 0
            If strPwd.Any(AddressOf Char.IsLower) Then intKinds += 1
            If strPwd.Any(AddressOf Char.IsUpper) Then intKinds += 1
            If strPwd.Any(AddressOf Char.IsDigit) Then intKinds += 1
            If strPwd.Any(Function(ch) Not Char.IsLetterOrDigit(ch)) Then intKinds += 1
            If strPwd.Length < 8 OrElse intKinds < 2 Then Return 1
            If strPwd.Length >= 10 AndAlso intKinds >= 3 Then Return 3
            Return 2
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim strPwd As String = If(mTextBox Is Nothing, "", mTextBox.Text)
            Dim blnMismatch As Boolean = mTextBoxPwd IsNot Nothing AndAlso mTextBoxPwd.Text.Length > 0 AndAlso mTextBoxPwd.Text <> strPwd
            Dim intGrade As Integer = Grade(strPwd)
            Dim w As Integer = (Width - 4) \ 3
            For i As Integer = 0 To 2
                Dim rc As New Rectangle(i * (w + 2), 0, w, Height - 1)
                Dim clr As Color = SystemColors.ControlLight
                If blnMismatch Then
                    clr = Color.Red
                ElseIf i < intGrade Then
                    clr = SystemColors.Highlight
                End If
                Using br As New SolidBrush(clr)
                    e.Graphics.FillRectangle(br, rc)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, rc)
            Next
        End Sub
    End Class
End Namespace
