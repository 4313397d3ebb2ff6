' Stand-in for RcCode of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: the item the program puts in combo boxes, list boxes and ListView tags. It
' carries a display text and a value: one value, an array of values or a data row whose fields
' are read by index or by column name. Its shared helpers fill and read combo boxes.

Namespace RiverControl
    Public Class RcCode

        Private _strText As String
        ' One of: a DataRow, an Object() of values, or a single value.
        Private _objValue As Object

        Public Property fnForeColor As Color = Color.Empty
        Public Property fnBackColor As Color = Color.Empty

        ''' <summary>
        ''' An item with its text and its value: one value (a data row counts as one, read by
        ''' column) or an array of values.
        ''' </summary>
        Public Sub New(Optional strText As String = "", Optional objValue As Object = Nothing)
            _strText = If(strText, "")
            If TypeOf objValue Is DataRowView Then objValue = DirectCast(objValue, DataRowView).Row
            ' An array literal such as {1} or {"-1"} holds the values one by one.
            If TypeOf objValue Is Array AndAlso Not TypeOf objValue Is Object() AndAlso Not TypeOf objValue Is Byte() Then
                Dim arr As Array = DirectCast(objValue, Array)
                Dim arrCopy(arr.Length - 1) As Object
                arr.CopyTo(arrCopy, 0)
                objValue = arrCopy
            End If
            _objValue = objValue
        End Sub

        ''' <summary>An item with several values given one by one.</summary>
        Public Sub New(strText As String, objValue1 As Object, objValue2 As Object, ParamArray arrMore As Object())
            _strText = If(strText, "")
            Dim lst As New List(Of Object) From {objValue1, objValue2}
            If arrMore IsNot Nothing Then lst.AddRange(arrMore)
            _objValue = lst.ToArray
        End Sub

        Public Sub New(strText As String, objValue As Object, clrFore As Color)
            Me.New(strText, objValue)
            fnForeColor = clrFore
        End Sub

        ''' <summary>The text shown for the item.</summary>
        Public Property fnText As String
            Get
                Return _strText
            End Get
            Set(value As String)
                _strText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' A value of the item: by position (0 = the first or only value) or, for a data row, by
        ''' column name.
        ''' </summary>
        Public Property fnCode(Optional objIndex As Object = 0) As Object
            Get
                If TypeOf _objValue Is DataRow Then
                    Dim row As DataRow = DirectCast(_objValue, DataRow)
                    If TypeOf objIndex Is String Then Return row(CStr(objIndex))
                    Return row(CInt(objIndex))
                ElseIf TypeOf _objValue Is Object() Then
                    ' By name: the column of the first data row among the values; no value where
                    ' there is none (a combo's header item, made of a plain value).
                    If TypeOf objIndex Is String Then Return If(fnCodeExists(CStr(objIndex)), fnCodeRow(CStr(objIndex)), Nothing)
                    ' A position past the values given reads as no value (the sale cart reads an
                    ' option count its items never carry).
                    Dim arr As Object() = DirectCast(_objValue, Object())
                    If CInt(objIndex) >= arr.Length Then Return Nothing
                    Return arr(CInt(objIndex))
                ElseIf CInt(objIndex) = 0 Then
                    Return _objValue
                End If
                Throw New IndexOutOfRangeException("RcCode holds one value; index " & objIndex.ToString & " asked.")
            End Get
            Set(value As Object)
                If TypeOf _objValue Is DataRow Then
                    Dim row As DataRow = DirectCast(_objValue, DataRow)
                    If TypeOf objIndex Is String Then row(CStr(objIndex)) = value Else row(CInt(objIndex)) = value
                ElseIf TypeOf _objValue Is Object() Then
                    If TypeOf objIndex Is String Then fnCodeRow(CStr(objIndex)) = value Else DirectCast(_objValue, Object())(CInt(objIndex)) = value
                ElseIf CInt(objIndex) = 0 Then
                    _objValue = value
                Else
                    Throw New IndexOutOfRangeException("RcCode holds one value; index " & objIndex.ToString & " set.")
                End If
            End Set
        End Property

        ''' <summary>The data row the item was made from (or the first row among its values), else Nothing.</summary>
        Public ReadOnly Property fnCodeRow As DataRow
            Get
                If TypeOf _objValue Is DataRow Then Return DirectCast(_objValue, DataRow)
                If TypeOf _objValue Is Object() Then Return DirectCast(_objValue, Object()).OfType(Of DataRow)().FirstOrDefault
                Return Nothing
            End Get
        End Property

        ''' <summary>True when the item's data row has a column of that name.</summary>
        Public Function fnCodeExists(strColumnName As String) As Boolean
            Dim row As DataRow = fnCodeRow
            Return row IsNot Nothing AndAlso row.Table IsNot Nothing AndAlso row.Table.Columns.Contains(strColumnName)
        End Function

        Public Overrides Function ToString() As String
            Return _strText
        End Function

        ' ---- shared helpers ----

        Public Shared Function fnCtype(objItem As Object) As RcCode
            Return DirectCast(objItem, RcCode)
        End Function

        ''' <summary>The first value of the selected item as text, or strDefault when none is selected.</summary>
        Public Shared Function fnGetComboValue(cbo As ComboBox, Optional strDefault As String = "") As String
            If cbo Is Nothing OrElse cbo.SelectedItem Is Nothing Then Return strDefault
            If TypeOf cbo.SelectedItem Is RcCode Then
                Dim objValue As Object = DirectCast(cbo.SelectedItem, RcCode).fnCode(0)
                If objValue Is Nothing OrElse IsDBNull(objValue) Then Return strDefault
                Return objValue.ToString
            End If
            Return cbo.SelectedItem.ToString
        End Function

        ''' <summary>
        ''' The text of the selected item, or "" when none is selected or the selection is the
        ''' header a combo starts with ("... 선택" carrying 0, -1 or ""; callers send the result as
        ''' a filter or a stored name).
        ''' </summary>
        Public Shared Function fnGetComboTextValue(cbo As ComboBox) As String
            If cbo Is Nothing OrElse cbo.SelectedItem Is Nothing Then Return ""
            If cbo.SelectedIndex = 0 AndAlso TypeOf cbo.SelectedItem Is RcCode AndAlso DirectCast(cbo.SelectedItem, RcCode).fnCodeRow Is Nothing Then
                Dim objValue As Object = DirectCast(cbo.SelectedItem, RcCode).fnCode(0)
                If objValue Is Nothing OrElse {"", "0", "-1"}.Contains(objValue.ToString) Then Return ""
            End If
            Return cbo.SelectedItem.ToString
        End Function

        ''' <summary>
        ''' Selects the first item whose value (the first one, or the named column of its row)
        ''' equals objValue; the selection stays as it was when no item matches.
        ''' </summary>
        Public Shared Function fnSetComboValue(cbo As ComboBox, objValue As Object, Optional strColumnName As String = "") As Boolean
            Dim strValue As String = If(objValue Is Nothing OrElse IsDBNull(objValue), "", objValue.ToString)
            For i As Integer = 0 To cbo.Items.Count - 1
                Dim item As RcCode = TryCast(cbo.Items(i), RcCode)
                If item Is Nothing Then Continue For
                Dim objCode As Object
                If strColumnName Is Nothing OrElse strColumnName.Length = 0 Then
                    objCode = item.fnCode(0)
                ElseIf item.fnCodeExists(strColumnName) Then
                    objCode = item.fnCode(strColumnName)
                Else
                    Continue For
                End If
                If objCode IsNot Nothing AndAlso objCode.ToString = strValue Then
                    cbo.SelectedIndex = i
                    Return True
                End If
            Next
            Return False
        End Function

        ''' <summary>Fills cboTarget with the items of cboSource and selects the same position.</summary>
        Public Shared Sub fnSetComboCopy(cboSource As ComboBox, cboTarget As ComboBox)
            ' The source's items and choice are taken first: a copy onto itself leaves its list as it was.
            Dim items(cboSource.Items.Count - 1) As Object
            cboSource.Items.CopyTo(items, 0)
            Dim intIndex As Integer = cboSource.SelectedIndex
            cboTarget.BeginUpdate()
            Try
                cboTarget.Items.Clear()
                cboTarget.Items.AddRange(items)
                If intIndex >= 0 AndAlso intIndex < cboTarget.Items.Count Then
                    cboTarget.SelectedIndex = intIndex
                ElseIf cboTarget.Items.Count > 0 Then
                    cboTarget.SelectedIndex = 0
                End If
            Finally
                cboTarget.EndUpdate()
            End Try
        End Sub

    End Class
End Namespace
