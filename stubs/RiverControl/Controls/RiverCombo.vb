' Stands in for RiverCombo of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a ComboBox of RcCode items that reads the selected item's key, code, text and
' RcCode, selects an item by its key, and draws the items in their own colours.
Namespace RiverControl
    Public Class RiverCombo
        Inherits ComboBox

        Private mDefaultTextColor As Boolean = True

        ''' <summary>
        ''' When True, the closed box shows the selected text in ForeColor; when False, in the item's
        ''' own colour. The open list always shows each item's colour.
        ''' </summary>
        Public Property fnSetDefaultTextColor As Boolean
            Get
                Return mDefaultTextColor
            End Get
            Set(value As Boolean)
                mDefaultTextColor = value
                Invalidate()
            End Set
        End Property

        Private Function SelectedCode() As Object
            Dim item As Object = SelectedItem
            If item Is Nothing Then Return Nothing
            If TypeOf item Is RcCode Then Return DirectCast(item, RcCode).fnCode(0)
            Return item
        End Function

        ''' <summary>The selected item's first value as a number; 0 when nothing is selected or the
        ''' value is no number (a header item's ""), but -1 (a list's "all") for a header's "" beside
        ''' an item keyed "0", from which it stays apart (거래처 구분 beside 매입처).</summary>
        Public Function fnGetSelectedKey() As Integer
            Dim objCode As Object = SelectedCode()
            If objCode Is Nothing OrElse IsDBNull(objCode) Then Return 0
            If Not IsNumeric(objCode) Then Return If(objCode.ToString() = "" AndAlso Items.OfType(Of RcCode)().Any(Function(i) "0".Equals(If(i.fnCode(0), "").ToString())), -1, 0)
            Return CInt(objCode)
        End Function

        ''' <summary>The selected item's first value as text; "" when nothing is selected.</summary>
        Public Function fnGetSelectedCode() As String
            Dim objCode As Object = SelectedCode()
            If objCode Is Nothing OrElse IsDBNull(objCode) Then Return ""
            Return objCode.ToString
        End Function

        ''' <summary>The selected item's text, "" for the header a combo starts with ("... 선택": the
        ''' callers store it as a name or join it into a title only when not empty); without a
        ''' selection, the text typed in the box.</summary>
        Public Function fnGetSelectedText() As String
            If SelectedItem Is Nothing Then Return Text
            Return RcCode.fnGetComboTextValue(Me)
        End Function

        Public Function fnGetSelectedRcCode() As RcCode
            Return TryCast(SelectedItem, RcCode)
        End Function

        ''' <summary>
        ''' Selects the item whose first value (or, given a column name, that column of its row)
        ''' equals the value set.
        ''' </summary>
        Public WriteOnly Property fnSetKey(Optional strColumnName As String = "") As Object
            Set(value As Object)
                RcCode.fnSetComboValue(Me, value, strColumnName)
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= Items.Count Then
                e.DrawBackground()
                MyBase.OnDrawItem(e)
                Return
            End If
            Dim item As Object = Items(e.Index)
            Dim code As RcCode = TryCast(item, RcCode)
            Dim blnSelected As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Dim blnEdit As Boolean = (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit
            If Not blnSelected AndAlso code IsNot Nothing AndAlso Not code.fnBackColor.IsEmpty Then
                Using br As New SolidBrush(code.fnBackColor)
                    e.Graphics.FillRectangle(br, e.Bounds)
                End Using
            Else
                e.DrawBackground()
            End If
            Dim fore As Color = e.ForeColor
            If Not Enabled Then
                fore = SystemColors.GrayText
            ElseIf Not blnSelected AndAlso code IsNot Nothing AndAlso Not code.fnForeColor.IsEmpty AndAlso
                   Not (blnEdit AndAlso mDefaultTextColor) Then
                fore = code.fnForeColor
            End If
            TextRenderer.DrawText(e.Graphics, GetItemText(item), e.Font, e.Bounds, fore,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class
End Namespace
