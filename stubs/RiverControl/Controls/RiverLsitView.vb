' Stands in for RiverLsitView (the library's own spelling) of the maker's RiverControl library (not
' served anywhere), written from its callers in src/: a ListView whose rows carry an RcCode (or a
' DataRow) in Tag, read back by column name; it sorts by a clicked column, checks, unchecks or
' inverts all rows, and reports the number of checked rows.
Imports System.Globalization

Namespace RiverControl
    Public Class RiverLsitView
        Inherits ListView

        ''' <summary>Raised when the number of checked rows may have changed.</summary>
        Public Event CheckedCountChange(CheckedCount As Integer)

        Private mBulk As Boolean
        Private mSortColumn As Integer = -1
        Private mSortAscending As Boolean = True

        Public Sub New()
            DoubleBuffered = True
        End Sub

        ''' <summary>Kept for the designers: the list has no separate "no result" line.</summary>
        Public Property AutoNoResult As Boolean

        ''' <summary>When True, a click on a column header sorts the rows by that column (again: reversed).</summary>
        Public Property AutoSort As Boolean

        ''' <summary>Kept for the designers; a sort stays until the next header click.</summary>
        Public Property AutoSortEndUpdate As Boolean

        ''' <summary>Kept for the designers; column widths are not stored.</summary>
        Public Property fnSetColumnSizeSaveTF As Boolean

        ''' <summary>Kept for the designers; no copy command is added.</summary>
        Public Property fnSetCopyTF As Boolean

        ''' <summary>Kept for the designers; no delete command is added.</summary>
        Public Property fnSetDelTF As Boolean

        ''' <summary>Kept for the designers; no filter row is shown.</summary>
        Public Property fnUseFilterTF As Boolean

        ''' <summary>
        ''' A value of the first selected row: the named column of its RcCode (or DataRow) Tag;
        ''' Nothing when no row is selected.
        ''' </summary>
        Public Function fnSelectKey(strColumnName As String) As Object
            If SelectedItems.Count = 0 Then Return Nothing
            Dim objTag As Object = SelectedItems(0).Tag
            If TypeOf objTag Is RcCode Then Return DirectCast(objTag, RcCode).fnCode(strColumnName)
            If TypeOf objTag Is DataRow Then Return DirectCast(objTag, DataRow)(strColumnName)
            If TypeOf objTag Is DataRowView Then Return DirectCast(objTag, DataRowView)(strColumnName)
            Throw New InvalidOperationException("The selected row carries no RcCode or DataRow to read " & strColumnName & " from.")
        End Function

        ''' <summary>Checks every row (selects every row when the list has no check boxes).</summary>
        Public Sub fnSelectAll()
            SetAll(Function(item) True)
        End Sub

        Public Sub fnSelectAllCancel()
            SetAll(Function(item) False)
        End Sub

        Public Sub fnSelectInvert()
            SetAll(Function(item) Not If(CheckBoxes, item.Checked, item.Selected))
        End Sub

        Private Sub SetAll(newState As Func(Of ListViewItem, Boolean))
            BeginUpdate()
            mBulk = True
            Try
                For Each item As ListViewItem In Items
                    If CheckBoxes Then
                        item.Checked = newState(item)
                    Else
                        item.Selected = newState(item)
                    End If
                Next
            Finally
                mBulk = False
                EndUpdate()
            End Try
            If CheckBoxes Then RaiseEvent CheckedCountChange(CheckedItems.Count)
        End Sub

        Protected Overrides Sub OnItemChecked(e As ItemCheckedEventArgs)
            MyBase.OnItemChecked(e)
            If Not mBulk Then RaiseEvent CheckedCountChange(CheckedItems.Count)
        End Sub

        ' Mono's Items.Clear raises no SelectedIndexChanged, as Windows' does: raised here when the
        ' list is redrawn with the selection gone.
        Private mSelectedTF As Boolean
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            mSelectedTF = SelectedIndices.Count > 0
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnInvalidated(e As InvalidateEventArgs)
            MyBase.OnInvalidated(e)
            If mSelectedTF AndAlso SelectedIndices.Count = 0 Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnColumnClick(e As ColumnClickEventArgs)
            MyBase.OnColumnClick(e)
            If Not AutoSort Then Return
            If e.Column = mSortColumn Then
                mSortAscending = Not mSortAscending
            Else
                mSortColumn = e.Column
                mSortAscending = True
            End If
            ListViewItemSorter = New ColumnComparer(mSortColumn, mSortAscending)
            Sort()
            ListViewItemSorter = Nothing
        End Sub

        ' Compares two rows by one column: as numbers when both texts are numbers (separators
        ' allowed), else as text.
        Private Class ColumnComparer
            Implements IComparer

            Private ReadOnly mColumn As Integer
            Private ReadOnly mAscending As Boolean

            Public Sub New(intColumn As Integer, blnAscending As Boolean)
                mColumn = intColumn
                mAscending = blnAscending
            End Sub

            Private Function CellText(item As ListViewItem) As String
                If mColumn < item.SubItems.Count Then Return item.SubItems(mColumn).Text
                Return ""
            End Function

            Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
                Dim s1 As String = CellText(DirectCast(x, ListViewItem))
                Dim s2 As String = CellText(DirectCast(y, ListViewItem))
                Dim d1, d2 As Decimal
                Dim intResult As Integer
                If Decimal.TryParse(s1.Replace(",", ""), NumberStyles.Number, CultureInfo.InvariantCulture, d1) AndAlso
                   Decimal.TryParse(s2.Replace(",", ""), NumberStyles.Number, CultureInfo.InvariantCulture, d2) Then
                    intResult = d1.CompareTo(d2)
                Else
                    intResult = String.Compare(s1, s2, StringComparison.CurrentCulture)
                End If
                Return If(mAscending, intResult, -intResult)
            End Function
        End Class
    End Class
End Namespace
