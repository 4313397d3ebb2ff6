' Stands in for RiverTextBox of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a TextBox that raises KeyEnter on Enter, can move on to the next control on
' Enter, limits the keys to a number's, puts thousands separators into money, shows a grey hint
' (TextDefault) while it is empty, and changes colour while it has the focus.
Imports System.Globalization

Namespace RiverControl
    Public Class RiverTextBox
        Inherits TextBox

        ''' <summary>Raised when Enter is pressed in the box.</summary>
        Public Event KeyEnter(sender As Object, e As EventArgs)

        Private mSetBackColor As Color = SystemColors.Window
        Private mSetForeColor As Color = SystemColors.WindowText
        Private mBackColorChange As Boolean
        Private mEnterToTab As Boolean
        Private mInputNumber, mInputMinus, mInputPlus, mInputDecimalPoint, mInputAutoComma As Boolean
        Private mFormatting As Boolean
        Private ReadOnly mHint As New Label()

        Public Sub New()
            mHint.AutoSize = False
            mHint.ForeColor = SystemColors.GrayText
            mHint.BackColor = Color.Transparent
            mHint.Visible = False
            mHint.UseMnemonic = False
            AddHandler mHint.MouseDown, Sub(sender As Object, e As MouseEventArgs) Me.Focus()
            Controls.Add(mHint)
        End Sub

        ''' <summary>Grey hint shown while the box is empty and has no focus; Text stays empty.</summary>
        Public Property TextDefault As String
            Get
                Return mHint.Text
            End Get
            Set(value As String)
                mHint.Text = If(value, "")
                UpdateHint()
            End Set
        End Property

        ''' <summary>Back colour while the box has no focus.</summary>
        Public Property SetBackColor As Color
            Get
                Return mSetBackColor
            End Get
            Set(value As Color)
                mSetBackColor = value
                If Not Focused OrElse Not mBackColorChange Then BackColor = value
            End Set
        End Property

        Public Property SetForeColor As Color
            Get
                Return mSetForeColor
            End Get
            Set(value As Color)
                mSetForeColor = value
                ForeColor = value
            End Set
        End Property

        ''' <summary>When True, the box takes the Info colour while it has the focus.</summary>
        Public Property SetBackColorChange As Boolean
            Get
                Return mBackColorChange
            End Get
            Set(value As Boolean)
                mBackColorChange = value
            End Set
        End Property

        ''' <summary>When True, Enter moves the focus on to the next control, as Tab does.</summary>
        Public Property SetEnterToTabTF As Boolean
            Get
                Return mEnterToTab
            End Get
            Set(value As Boolean)
                mEnterToTab = value
            End Set
        End Property

        ''' <summary>Only digits (and the signs the other settings allow) can be typed.</summary>
        Public Property SetInputNumber As Boolean
            Get
                Return mInputNumber
            End Get
            Set(value As Boolean)
                mInputNumber = value
            End Set
        End Property

        Public Property SetInputMinus As Boolean
            Get
                Return mInputMinus
            End Get
            Set(value As Boolean)
                mInputMinus = value
            End Set
        End Property

        Public Property SetInputPlus As Boolean
            Get
                Return mInputPlus
            End Get
            Set(value As Boolean)
                mInputPlus = value
            End Set
        End Property

        Public Property SetInputDecimalPoint As Boolean
            Get
                Return mInputDecimalPoint
            End Get
            Set(value As Boolean)
                mInputDecimalPoint = value
            End Set
        End Property

        ''' <summary>Puts thousands separators into the number as it is typed or set.</summary>
        Public Property SetInputAutoComma As Boolean
            Get
                Return mInputAutoComma
            End Get
            Set(value As Boolean)
                mInputAutoComma = value
                If value Then FormatComma()
            End Set
        End Property

        ''' <summary>The number in the box, separators left out; 0 when it holds none.</summary>
        Public ReadOnly Property GetMoneyValue As Decimal
            Get
                Return ParseMoney(Text)
            End Get
        End Property

        Public ReadOnly Property GetMoneyValueInt As Integer
            Get
                Return CInt(Math.Truncate(ParseMoney(Text)))
            End Get
        End Property

        ''' <summary>Shows a number (a value or its text); with SetInputAutoComma it gets separators. A text
        ''' that isn't a number (a request, a memo) is shown as it is.</summary>
        Public WriteOnly Property SetMoneyValue As Object
            Set(value As Object)
                Dim strValue As String = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
                Dim decValue As Decimal
                If Not Decimal.TryParse(strValue.Replace(",", "").Trim(), NumberStyles.Number Or NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, decValue) Then
                    Text = strValue
                    Return
                End If
                Text = If(mInputAutoComma, FormatMoney(decValue), decValue.ToString(CultureInfo.InvariantCulture))
            End Set
        End Property

        ''' <summary>Length of the text in bytes as the Korean code page counts them (2 for each non-ASCII char).</summary>
        Public ReadOnly Property TextByteLength As Integer
            Get
                Dim n As Integer = 0
                For Each ch As Char In Text
                    n += If(AscW(ch) < 128, 1, 2)
                Next
                Return n
            End Get
        End Property

        Private Shared Function ParseMoney(strText As String) As Decimal
            Dim strClean As String = If(strText, "").Replace(",", "").Trim()
            Dim decValue As Decimal
            If Decimal.TryParse(strClean, NumberStyles.Number Or NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, decValue) Then Return decValue
            Return 0D
        End Function

        Private Shared Function FormatMoney(decValue As Decimal) As String
            Dim strPlain As String = decValue.ToString(CultureInfo.InvariantCulture)
            Dim idx As Integer = strPlain.IndexOf("."c)
            Dim intDecimals As Integer = If(idx < 0, 0, strPlain.Length - idx - 1)
            Return decValue.ToString("#,##0" & If(intDecimals > 0, "." & New String("0"c, intDecimals), ""), CultureInfo.InvariantCulture)
        End Function

        ' Re-formats the number with separators, keeping the caret at the same distance from the end;
        ' only in a box for numbers (SetInputNumber): titles, memos and codes set it on text boxes too.
        Private Sub FormatComma()
            If mFormatting OrElse Not mInputAutoComma OrElse Not mInputNumber Then Return
            Dim strText As String = Text
            Dim strClean As String = strText.Replace(",", "")
            If strClean.Length = 0 OrElse strClean = "-" OrElse strClean = "+" OrElse strClean.EndsWith(".") Then Return
            Dim decValue As Decimal
            If Not Decimal.TryParse(strClean, NumberStyles.Number Or NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, decValue) Then Return
            Dim strNew As String = FormatMoney(decValue)
            If strClean.Contains(".") Then
                ' Keep the decimals as typed (trailing zeros included).
                Dim parts As String() = strClean.Split("."c)
                strNew = FormatMoney(Math.Truncate(decValue)) & "." & parts(1)
                If decValue < 0 AndAlso Math.Truncate(decValue) = 0 Then strNew = "-" & strNew
            End If
            If strNew = strText Then Return
            Dim intFromEnd As Integer = strText.Length - SelectionStart
            mFormatting = True
            Try
                Text = strNew
                SelectionStart = Math.Max(0, strNew.Length - intFromEnd)
            Finally
                mFormatting = False
            End Try
        End Sub

        Private Sub UpdateHint()
            ' TextBox's constructor calls the overrides before this class's fields are set.
            If mHint Is Nothing Then Return
            mHint.Bounds = New Rectangle(1, 0, Math.Max(0, ClientSize.Width - 2), ClientSize.Height)
            mHint.Font = Font
            mHint.BackColor = BackColor
            Select Case TextAlign
                Case HorizontalAlignment.Center
                    mHint.TextAlign = If(Multiline, ContentAlignment.TopCenter, ContentAlignment.MiddleCenter)
                Case HorizontalAlignment.Right
                    mHint.TextAlign = If(Multiline, ContentAlignment.TopRight, ContentAlignment.MiddleRight)
                Case Else
                    mHint.TextAlign = If(Multiline, ContentAlignment.TopLeft, ContentAlignment.MiddleLeft)
            End Select
            mHint.Visible = mHint.Text.Length > 0 AndAlso TextLength = 0 AndAlso Not Focused
        End Sub

        ' Enter goes to the form's AcceptButton when it has one shown; otherwise on to KeyDown (and
        ' so to KeyEnter).
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter Then
                Dim frm As Form = FindForm()
                If frm Is Nothing OrElse frm.AcceptButton Is Nothing OrElse Not DirectCast(frm.AcceptButton, Control).Visible Then Return False
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None Then
                If Not (Multiline AndAlso AcceptsReturn) Then e.SuppressKeyPress = True
                RaiseEvent KeyEnter(Me, EventArgs.Empty)
                If mEnterToTab AndAlso Parent IsNot Nothing Then Parent.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If mInputNumber AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
                Dim blnAllowed As Boolean =
                    (e.KeyChar = "-"c AndAlso mInputMinus) OrElse
                    (e.KeyChar = "+"c AndAlso mInputPlus) OrElse
                    (e.KeyChar = "."c AndAlso mInputDecimalPoint AndAlso Not Text.Contains("."))
                If Not blnAllowed Then e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If mFormatting Then Return
            FormatComma()
            UpdateHint()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            If mBackColorChange Then BackColor = SystemColors.Info
            UpdateHint()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If mBackColorChange Then BackColor = mSetBackColor
            UpdateHint()
            MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            UpdateHint()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            UpdateHint()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            If mHint IsNot Nothing Then mHint.BackColor = BackColor
        End Sub
    End Class
End Namespace
