' Stand-in for the maker's data service: the group verb of schema.txt (the stored procedures'
' GROUP BY). The rows that match the filters are grouped by the columns that name a key; each group
' answers one row. A column's source:
'   count                 the rows of the group
'   sum(Col), sum(Col)/N  the total of Col over the group (divided by N and rounded, e.g. thousands);
'                         ...@Source=value: over the group's rows whose Source is that value
'   #value                that value
'   anything else         a key: a stored or joined column, or a part of a date (day(Col),
'                         month(Col), year(Col), hour(Col), weekday(Col))
' Several lines of one procedure answer their rows one after another (a UNION), each with its own
' table and filters.
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Module Groups

    Public Function Run(spec As ProcSpec, params As Dictionary(Of String, String)) As DataTable
        Dim dtAnswer As DataTable = Nothing
        For Each part As ProcSpec In {spec}.Concat(spec.Also)
            Dim keys As List(Of ColumnSpec) = part.Columns.Where(Function(c) IsKey(c.Source)).ToList()
            Dim rows As List(Of DataRow) = Verbs.Matching(Store.GetTable(part.Table), part.Filters, params, False)
            Dim dtGroups As New DataTable()
            For Each col As ColumnSpec In part.Columns
                If Not dtGroups.Columns.Contains(col.Name) Then dtGroups.Columns.Add(col.Name)
            Next
            For Each grp In rows.GroupBy(Function(r) String.Join(ChrW(1), keys.Select(Function(c) Measure(c.Source, {r}.ToList())))).
                                 OrderBy(Function(g) Measure(keys.FirstOrDefault()?.Source, g.ToList()), New KeyOrder())
                Dim drGroup As DataRow = dtGroups.NewRow()
                For Each col As ColumnSpec In part.Columns
                    drGroup(col.Name) = Measure(col.Source, grp.ToList())
                Next
                dtGroups.Rows.Add(drGroup)
            Next
            Dim cols As List(Of ColumnSpec) = part.Columns.Select(Function(c) New ColumnSpec(c.Name & ":" & c.Kind)).ToList()
            Dim dtPart As DataTable = Verbs.Answer(cols, dtGroups.Rows.Cast(Of DataRow)().ToList(), Nothing)
            If dtAnswer Is Nothing Then dtAnswer = dtPart Else dtAnswer.Merge(dtPart)
        Next
        Return dtAnswer
    End Function

    Private Function IsKey(strSource As String) As Boolean
        Return Not (strSource = "count" OrElse strSource.StartsWith("sum(") OrElse strSource.StartsWith("#"))
    End Function

    ' The value of a column's source over a group's rows (a key reads the first row).
    Private Function Measure(strSource As String, rows As List(Of DataRow)) As String
        If strSource Is Nothing Then Return ""
        If strSource = "count" Then Return rows.Count.ToString(CultureInfo.InvariantCulture)
        If strSource.StartsWith("#") Then Return strSource.Substring(1)
        Dim fn As Match = Regex.Match(strSource, "^sum\((\w+)\)(?:/(\d+))?(?:@(.+)=(\w+))?$")
        If Not fn.Success Then Return Verbs.Value(rows(0), strSource)
        If fn.Groups(3).Success Then rows = rows.Where(Function(r) Verbs.Value(r, fn.Groups(3).Value) = fn.Groups(4).Value).ToList()
        Dim decSum As Decimal = rows.Sum(Function(r) Verbs.ToNumber(Verbs.Value(r, fn.Groups(1).Value)))
        If fn.Groups(2).Success Then decSum = Math.Round(decSum / CDec(fn.Groups(2).Value))
        Return decSum.ToString(CultureInfo.InvariantCulture)
    End Function

    ' Keys in order: numbers by value, else as text.
    Private Class KeyOrder
        Implements IComparer(Of String)
        Public Function Compare(x As String, y As String) As Integer Implements IComparer(Of String).Compare
            Dim decX, decY As Decimal
            If Decimal.TryParse(x, NumberStyles.Number, CultureInfo.InvariantCulture, decX) AndAlso Decimal.TryParse(y, NumberStyles.Number, CultureInfo.InvariantCulture, decY) Then Return decX.CompareTo(decY)
            Return String.CompareOrdinal(x, y)
        End Function
    End Class
End Module
