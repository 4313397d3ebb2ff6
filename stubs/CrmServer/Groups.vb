' Stand-in for the maker's data service: the group verb of schema.txt (the stored procedures'
' GROUP BY). The rows that match the filters are grouped by the columns that name a key; each group
' answers one row. A column's source:
'   count                 the rows of the group
'   exists                1 where the group has rows, else 0 (a day marked or not)
'   sum(Col), sum(Col)/N  the total of Col over the group (divided by N and rounded, e.g. thousands;
'                         /count: by the group's rows, an average); Col may be a join (a day's sales);
'                         ...@Source=value (count, exists and sum): over the group's rows whose
'                         Source is that value (...@Source!=value: whose Source isn't); ... ending
'                         .. (count.., with a key Source@lo..hi): over the rows whose value is at
'                         most this row's (a running total)
'   again(Col), again(Col/Col2)  the share in percent (one decimal) of the group's values of Col that
'                         stand on two rows or more (of other values of Col2): the members who came
'                         back (a second booking, counsel or purchase), of all who came
'   #value                that value
'   anything else         a key: a stored or joined column, or a part of a date (day(Col),
'                         month(Col), year(Col), hour(Col), weekday(Col))
' Several lines of one procedure answer their rows one after another (a UNION), each with its own
' table and filters; a row whose keys and fixed values equal an earlier line's row adds its counts
' and sums to it. A key Source@lo..hi answers a row for every value lo to hi (0 where none); a
' fixed #v@lo..hi puts all the line's rows at v (below lo: in every running total). A line with no
' key (and no lo..hi) answers one row even where no row matches, as an aggregate does.
' The first line's sixth part (schema.txt's writes) is read on each row that the lines match.
' A later filter order(Col) of the first line answers all the lines' rows in order of Col (ties keep
' their order), a column run(Col2) holding the running total of Col2 down that order; only then do
' the first line's filters after it narrow the answer (a product's stock movements of three kinds,
' each with the stock after it, listed for a range of dates).
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Module Groups

    Public Function Run(spec As ProcSpec, params As Dictionary(Of String, String)) As DataTable
        Dim dtAnswer As DataTable = Nothing
        Dim lineOf As New Dictionary(Of DataRow, ProcSpec)
        Dim intOrder As Integer = spec.Filters.FindIndex(Function(f) f.StartsWith("order("))
        ' The sixth part of the first line is read on each row that any line matches (a login
        ' adding one to the account's login count), before the rows are counted.
        If spec.Effects.Count > 0 Then
            For Each part As ProcSpec In {spec}.Concat(spec.Also)
                Verbs.Matching(Store.GetTable(part.Table), part.Filters, params, False).ForEach(Sub(r) Verbs.Effects(spec, r))
            Next
        End If
        For Each part As ProcSpec In {spec}.Concat(spec.Also)
            ' A key Source@lo..hi: each group answers a row for every value lo to hi, its counts and
            ' sums over that value's rows (a month without sales answers 0).
            Dim spread As ColumnSpec = part.Columns.FirstOrDefault(Function(c) Regex.IsMatch(c.Source, "@\d+\.\.\d+$"))
            Dim keys As List(Of ColumnSpec) = part.Columns.Where(Function(c) IsKey(c.Source) AndAlso c IsNot spread).ToList()
            Dim rows As List(Of DataRow) = Verbs.Matching(Store.GetTable(part.Table), If(part Is spec AndAlso intOrder >= 0, part.Filters.Take(intOrder).ToList(), part.Filters), params, False)
            Dim dtGroups As New DataTable()
            For Each col As ColumnSpec In part.Columns
                If Not dtGroups.Columns.Contains(col.Name) Then dtGroups.Columns.Add(col.Name)
            Next
            ' A line with no key answers one row even where no row matches (an aggregate without
            ' GROUP BY: counts and sums of 0).
            If keys.Count = 0 AndAlso spread Is Nothing AndAlso rows.Count = 0 Then rows.Add(Store.GetTable(part.Table).NewRow())
            For Each grp In rows.GroupBy(Function(r) String.Join(ChrW(1), keys.Select(Function(c) Measure(c.Source, {r}.ToList())))).
                                 OrderBy(Function(g) Measure(keys.FirstOrDefault()?.Source, g.ToList()), New KeyOrder())
                Dim values As IEnumerable(Of String) = {""}
                Dim spreadBy As Match = If(spread Is Nothing, Nothing, Regex.Match(spread.Source, "^(.+)@(\d+)\.\.(\d+)$"))
                If spread IsNot Nothing Then values = Enumerable.Range(CInt(spreadBy.Groups(2).Value), CInt(spreadBy.Groups(3).Value) - CInt(spreadBy.Groups(2).Value) + 1).Select(Function(i) i.ToString(CultureInfo.InvariantCulture))
                For Each strValue As String In values
                    Dim some As List(Of DataRow) = If(spread Is Nothing, grp.ToList(), grp.Where(Function(r) Measure(spreadBy.Groups(1).Value, {r}.ToList()) = strValue).ToList())
                    Dim upTo As List(Of DataRow) = If(spread Is Nothing, grp.ToList(), grp.Where(Function(r) Verbs.ToNumber(Measure(spreadBy.Groups(1).Value, {r}.ToList())) <= Verbs.ToNumber(strValue)).ToList())
                    Dim drGroup As DataRow = dtGroups.NewRow()
                    For Each col As ColumnSpec In part.Columns
                        drGroup(col.Name) = If(col Is spread, strValue, If(col.Source.EndsWith(".."), Measure(col.Source.Substring(0, col.Source.Length - 2), upTo), Measure(col.Source, If(IsKey(col.Source), grp.ToList(), some))))
                    Next
                    dtGroups.Rows.Add(drGroup)
                Next
            Next
            Dim cols As List(Of ColumnSpec) = part.Columns.Select(Function(c) New ColumnSpec(c.Name & ":" & c.Kind)).ToList()
            Dim dtPart As DataTable = Verbs.Answer(cols, dtGroups.Rows.Cast(Of DataRow)().ToList(), Nothing)
            ' A row whose keys and fixed values equal a row of an earlier line adds its counts and sums
            ' to that row (the lines are one GROUP BY over several tables, e.g. a day's income and
            ' spending).
            If dtAnswer IsNot Nothing Then
                For Each drNew As DataRow In dtPart.Rows.Cast(Of DataRow)().ToList()
                    Dim drSame As DataRow = dtAnswer.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Same(lineOf(r), part, r, drNew))
                    If drSame Is Nothing Then Continue For
                    For Each col As ColumnSpec In part.Columns.Where(Function(c) Not IsKey(c.Source) AndAlso Not IsKey(lineOf(drSame).Columns.First(Function(o) o.Name = c.Name).Source) AndAlso Not (c.Source.StartsWith("#") AndAlso lineOf(drSame).Columns.First(Function(o) o.Name = c.Name).Source.StartsWith("#")))
                        drSame(col.Name) = Verbs.ToNumber(drSame(col.Name).ToString()) + Verbs.ToNumber(drNew(col.Name).ToString())
                    Next
                    dtPart.Rows.Remove(drNew)
                Next
            End If
            Dim intBefore As Integer = If(dtAnswer Is Nothing, 0, dtAnswer.Rows.Count)
            If dtAnswer Is Nothing Then dtAnswer = dtPart Else dtAnswer.Merge(dtPart)
            For i As Integer = intBefore To dtAnswer.Rows.Count - 1
                lineOf(dtAnswer.Rows(i)) = part
            Next
        Next
        If intOrder < 0 Then Return dtAnswer
        Dim sorted As List(Of DataRow) = dtAnswer.Rows.Cast(Of DataRow)().OrderBy(Function(r) r(spec.Filters(intOrder).Substring(6).TrimEnd(")"c))).ToList()
        For Each col As ColumnSpec In spec.Columns.Where(Function(c) c.Source.StartsWith("run("))
            Dim decRun As Decimal = 0
            For Each dr As DataRow In sorted
                decRun += Verbs.ToNumber(dr(col.Source.Substring(4).TrimEnd(")"c)).ToString())
                dr(col.Name) = decRun
            Next
        Next
        Dim kept As List(Of DataRow) = Verbs.Matching(dtAnswer, spec.Filters.Skip(intOrder + 1).ToList(), params, False)
        Dim dtSorted As DataTable = dtAnswer.Clone()
        sorted.Where(Function(r) kept.Contains(r)).ToList().ForEach(Sub(r) dtSorted.ImportRow(r))
        Return dtSorted
    End Function

    ' Rows of two lines that name one group: every column is a key in both or in neither, and the
    ' keys and the fixed values (#) of both are equal.
    Private Function Same(lineA As ProcSpec, lineB As ProcSpec, drA As DataRow, drB As DataRow) As Boolean
        If lineA Is lineB OrElse lineA.Columns.Count <> lineB.Columns.Count Then Return False
        For Each colB As ColumnSpec In lineB.Columns
            Dim colA As ColumnSpec = lineA.Columns.FirstOrDefault(Function(c) c.Name = colB.Name)
            If colA Is Nothing OrElse IsKey(colA.Source) <> IsKey(colB.Source) Then Return False
            If IsKey(colB.Source) AndAlso drA(colB.Name).ToString() <> drB(colB.Name).ToString() Then Return False
            ' Fixed values are compared as the lines give them (the row may have added others' counts).
            If colA.Source.StartsWith("#") AndAlso colB.Source.StartsWith("#") AndAlso colA.Source <> colB.Source Then Return False
        Next
        Return True
    End Function

    Private Function IsKey(strSource As String) As Boolean
        If Regex.IsMatch(strSource, "@\d+\.\.\d+$") Then Return True
        Return Not (strSource.StartsWith("count") OrElse strSource.StartsWith("exists") OrElse strSource.StartsWith("sum(") OrElse strSource.StartsWith("again(") OrElse strSource.StartsWith("#"))
    End Function

    ' The value of a column's source over a group's rows (a key reads the first row).
    Private Function Measure(strSource As String, rows As List(Of DataRow)) As String
        If strSource Is Nothing Then Return ""
        If strSource.StartsWith("#") Then Return strSource.Substring(1)
        Dim again As Match = Regex.Match(strSource, "^again\((.+?)(?:/(.+))?\)$")
        If again.Success Then
            Dim byCol = rows.Where(Function(r) r.RowState <> DataRowState.Detached).GroupBy(Function(r) Verbs.Value(r, again.Groups(1).Value)).ToList()
            Dim intBack As Integer = byCol.Where(Function(g) g.Select(Function(r) If(again.Groups(2).Success, CObj(Verbs.Value(r, again.Groups(2).Value)), r)).Distinct().Count() > 1).Count
            Return If(byCol.Count = 0, "0", Math.Round(100D * intBack / byCol.Count, 1).ToString(CultureInfo.InvariantCulture))
        End If
        Dim fn As Match = Regex.Match(strSource, "^(?:sum\((.+?)\)(?:/(\d+|count))?|count|exists)(?:@(.+?)(!?)=(\w+))?$")
        If Not fn.Success Then Return Verbs.Value(rows(0), strSource)
        ' (The placeholder row of a line that matched none, which isn't in its table, counts none.)
        rows = rows.Where(Function(r) r.RowState <> DataRowState.Detached).ToList()
        If fn.Groups(3).Success Then rows = rows.Where(Function(r) (Verbs.Value(r, fn.Groups(3).Value) = fn.Groups(5).Value) <> (fn.Groups(4).Value = "!")).ToList()
        If strSource.StartsWith("count") Then Return rows.Count.ToString(CultureInfo.InvariantCulture)
        If strSource.StartsWith("exists") Then Return If(rows.Count > 0, "1", "0")
        Dim decSum As Decimal = rows.Sum(Function(r) Verbs.ToNumber(Verbs.Value(r, fn.Groups(1).Value)))
        If fn.Groups(2).Success AndAlso rows.Count > 0 Then decSum = Math.Round(decSum / If(fn.Groups(2).Value = "count", rows.Count, CDec(fn.Groups(2).Value)))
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
