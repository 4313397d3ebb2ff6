' Stand-in for the maker's data service: what each verb of schema.txt does with the stored tables,
' and the XML DataSet that DBREQ reads back (rows in table item, result_code in table result).
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions

Public Module Verbs

    ' The call's parameters, which a join's key @Param reads.
    Private CallParams As New Dictionary(Of String, String)

    Public Function Run(strProc As String, params As Dictionary(Of String, String), Optional spec As ProcSpec = Nothing) As DataTable
        CallParams = params
        If spec Is Nothing AndAlso Not Schema.Procs.TryGetValue(strProc, spec) Then
            Console.WriteLine("MISSING {0}: {1}", strProc, String.Join(", ", params.Select(Function(kv) kv.Key & "=" & kv.Value)))
            Return New DataTable("item")
        End If

        Select Case spec.Verb
            Case "empty"
                Return Answer(spec.Columns, New List(Of DataRow), Nothing)
            Case "config"
                ' One row from the plain names (a column Name=Key reads the setting Key), then one
                ' for each further set the file holds under the names ending .2, .3, ... (the first
                ' column's name tells that it's there).
                Dim dtConfig As New DataTable("config")
                Dim configRows As New List(Of DataRow)
                Dim strSuffix As String = ""
                Do
                    Dim row As DataRow = dtConfig.NewRow()
                    For Each col As ColumnSpec In spec.Columns
                        Store.Put(row, col.Source, If(Config.ContainsKey(col.Source & strSuffix), Config(col.Source & strSuffix), ""))
                    Next
                    configRows.Add(row)
                    strSuffix = "." & (configRows.Count + 1)
                Loop While Config.ContainsKey(spec.Columns(0).Source & strSuffix)
                Return Answer(spec.Columns, configRows, Nothing)
        End Select

        Dim dt As DataTable = Store.GetTable(spec.Table)
        Dim rows As List(Of DataRow)
        Select Case spec.Verb
            Case "select", "setting"
                rows = Matching(dt, spec.Filters, params, False)
                ' setting: where no row matches, one holding the filters' values alone (an account's
                ' settings before it saved any, each read as nothing stored reads); where the table holds
                ' rows of no account (its defaults from data/), the account's own stored copy of them.
                If rows.Count = 0 AndAlso spec.Verb = "setting" Then
                    Dim defaults As List(Of DataRow) = dt.Rows.Cast(Of DataRow)().Where(Function(r) Store.Stored(r, "UserKey") Is Nothing).ToList()
                    rows.AddRange(If(defaults.Count > 0, defaults.Select(Function(r) dt.Rows.Add(r.ItemArray)).ToList(), {dt.NewRow()}.ToList()))
                    For Each row As DataRow In rows
                        For Each f As String In spec.Filters
                            Store.Put(row, f.Split("="c)(0), If(params.ContainsKey(f.Split("="c).Last()), params(f.Split("="c).Last()), ""))
                        Next
                    Next
                    If defaults.Count > 0 Then Store.Save(dt)
                End If
                ' A filter order(Col): the rows in order of the answer's Col, ties as written (a list
                ' of bookings by their date).
                Dim dtRows As DataTable = Answer(spec.Columns, rows, dt)
                Dim strOrder As String = spec.Filters.FirstOrDefault(Function(f) f.StartsWith("order("))
                If strOrder Is Nothing Then Return dtRows
                Dim dtOrdered As DataTable = dtRows.Clone()
                dtRows.Rows.Cast(Of DataRow)().OrderBy(Function(r) r(strOrder.Substring(6).TrimEnd(")"c))).ToList().ForEach(Sub(r) dtOrdered.ImportRow(r))
                Return dtOrdered
            Case "count"
                Return Total(spec, Matching(dt, spec.Filters, params, False), True)
            Case "sum"
                Return Total(spec, Matching(dt, spec.Filters, params, False), False)
            Case "group"
                Return Groups.Run(spec, params)
            Case "checkin"
                Return Checkin.Run(spec, params)
            Case "nextkey"
                ' One more than the greatest value of the first column's source in the rows the
                ' filters leave.
                Dim decMax As Decimal = 0
                For Each row As DataRow In Matching(dt, spec.Filters, params, False)
                    decMax = Math.Max(decMax, ToNumber(Value(row, spec.Columns(0).Source)))
                Next
                Dim dtNext As New DataTable("item")
                dtNext.Columns.Add(spec.Columns(0).Name, GetType(Decimal))
                dtNext.Rows.Add(decMax + 1)
                Return dtNext
            Case "insert"
                ' An insert that names an existing row by its key (an edit through the add
                ' screen) writes that row.
                rows = New List(Of DataRow)
                ' A key Col=Param is numbered in Col and looked up by Param (an insert that is given
                ' another row's key under the key's own name, e.g. a refund of a payment).
                Dim strKeyParam As String = If(spec.Filters.Count > 0, spec.Filters(0).Split("="c).Last().Trim(), "")
                If spec.Filters.Count > 0 AndAlso params.ContainsKey(strKeyParam) AndAlso Not {"0", "-1", ""}.Contains(Canon(params(strKeyParam))) Then
                    rows = Matching(dt, {spec.Filters(0), "UserKey"}.ToList(), params, True)
                End If
                Dim dtTaken As DataTable = Taken(spec, dt, params, rows)
                If dtTaken IsNot Nothing Then Return dtTaken
                Dim row As DataRow
                If rows.Count > 0 Then
                    row = rows(0)
                    ' The rows of its group that a later filter group(...) takes in (see InGroup) are
                    ' written too, each keeping its key and moving each date (by its name or a later
                    ' column Name:d) as far as this row's moves.
                    For Each other As DataRow In InGroup(dt, spec, params, row).Skip(1)
                        For Each kv In params.Where(Function(p) Not Keeps(spec, p) AndAlso Not p.Key.Equals(strKeyParam, StringComparison.OrdinalIgnoreCase))
                            Dim dtmNew, dtmWas, dtmOther As DateTime
                            Dim blnDate As Boolean = If(spec.Columns.Skip(1).FirstOrDefault(Function(c) c.Name.Equals(kv.Key, StringComparison.OrdinalIgnoreCase)), New ColumnSpec(kv.Key)).Kind = "d" AndAlso DateTime.TryParse(kv.Value, dtmNew) AndAlso DateTime.TryParse(Value(row, kv.Key), dtmWas) AndAlso DateTime.TryParse(Value(other, kv.Key), dtmOther)
                            Store.Put(other, kv.Key, If(blnDate, (dtmOther + (dtmNew - dtmWas)).ToString("s", CultureInfo.InvariantCulture), kv.Value))
                        Next
                    Next
                    ' The edit moves what the row's insert moved by +Param/-Param by the difference, the
                    ' call's value less the row's (a 연기 whose days change moves its pass's end again); a
                    ' parameter the line keeps (Name=once) moves nothing (an edited check-in's pass).
                    Dim rowBy As DataRow = dt.Clone().Rows.Add(row.ItemArray)
                    Dim moves As New ProcSpec
                    For Each eff As ColumnSpec In spec.Effects
                        If eff.Source = "delete" Then moves.Effects.Add(eff)
                        Dim strParam As String = Regex.Split(eff.Source, "&(?![^\[]*\])")(0).TrimStart("-"c, "+"c)
                        If (eff.Source.StartsWith("-") OrElse eff.Source.StartsWith("+")) AndAlso params.ContainsKey(strParam) AndAlso Not Keeps(spec, New KeyValuePair(Of String, String)(strParam, params(strParam))) Then
                            moves.Effects.Add(eff)
                            Store.Put(rowBy, strParam, (ToNumber(params(strParam)) - ToNumber(Value(row, strParam))).ToString(CultureInfo.InvariantCulture))
                        End If
                    Next
                    Effects(moves, rowBy)
                    ' A later column Name=once is written only when the row is made (opening points),
                    ' Name=ifgiven only where the call gives it a value (a password left blank).
                    For Each kv In params.Where(Function(p) Not Keeps(spec, p))
                        Store.Put(row, kv.Key, kv.Value)
                    Next
                Else
                    ' An insert whose answer reads joins is an INSERT ... SELECT: the joined values
                    ' (read from the row as the call gives it) are stored in the new row, and where
                    ' the first join finds no row nothing is.
                    Dim rowGiven As DataRow = dt.NewRow()
                    For Each kv In params
                        Store.Put(rowGiven, kv.Key, kv.Value)
                    Next
                    Dim joins As List(Of ColumnSpec) = spec.Columns.Where(Function(c) c.Source.Contains("[")).ToList()
                    If joins.Count > 0 AndAlso Value(rowGiven, joins(0).Source) = "" Then
                        Return Answer(spec.Columns, New List(Of DataRow) From {dt.NewRow()}, Nothing)
                    End If
                    ' A later filter Col in NAME makes a row, and its writes, for each value that line
                    ' NAME answers, holding it in Col (a 일괄 연장's row for each pass it moves).
                    Dim inEach As Match = spec.Filters.Skip(1).Select(Function(f) Regex.Match(f, "^(\w+)\s+in\s+(\w+)$")).FirstOrDefault(Function(m) m.Success)
                    If inEach IsNot Nothing Then
                        Dim specEach As ProcSpec = Schema.Procs(inEach.Groups(2).Value)
                        Dim given As New Dictionary(Of String, String)(params, StringComparer.OrdinalIgnoreCase)
                        row = dt.NewRow()
                        For Each rowEach As DataRow In Matching(Store.GetTable(specEach.Table), specEach.Filters, params, False)
                            given(inEach.Groups(1).Value) = Value(rowEach, specEach.Columns(0).Source)
                            row = Insert(dt, spec, given)
                            Effects(spec, row)
                        Next
                        Store.Save(dt)
                        Return Answer(KeyColumns(spec), New List(Of DataRow) From {row}, Nothing)
                    End If
                    row = Insert(dt, spec, params)
                    For Each col As ColumnSpec In joins
                        Store.Put(row, col.Name, Value(rowGiven, col.Source))
                    Next
                    ' A later column Name=#value is written as that value, Name=-Param as the
                    ' parameter negated (a procedure that stores a reversal), Name=Col with {macro}=Src
                    ' as that text filled in (a message's name macro).
                    For Each col As ColumnSpec In spec.Columns.Skip(1)
                        If col.Source.StartsWith("#") Then Store.Put(row, col.Name, col.Source.Substring(1))
                        If col.Source.Contains(" with {") Then Store.Put(row, col.Name, Value(row, col.Source))
                        If col.Source.StartsWith("-") AndAlso params.ContainsKey(col.Source.Substring(1)) Then
                            Store.Put(row, col.Name, (-ToNumber(params(col.Source.Substring(1)))).ToString(CultureInfo.InvariantCulture))
                        End If
                    Next
                    Effects(spec, row)
                End If
                Store.Save(dt)
                Return Answer(KeyColumns(spec), New List(Of DataRow) From {row}, Nothing)
            Case "update", "save"
                rows = Matching(dt, spec.Filters.Where(Function(f) Not f.StartsWith("unique(")).ToList(), params, True)
                Dim dtRefused As DataTable = If(spec.Verb = "save", Taken(spec, dt, params, rows), Nothing)
                If dtRefused IsNot Nothing Then Return dtRefused
                ' Later columns Col=Param?Flag: only these are written, each where the parameter Flag
                ' is true (!Flag: false); Col may be TABLE.Col[Key], the joined row (made where there is
                ' none); Param may be a #value.
                Dim flagged As List(Of ColumnSpec) = spec.Columns.Skip(1).Where(Function(c) c.Source.Contains("?") AndAlso Not c.Source.Split("?"c)(0).Contains("=")).ToList()
                For Each row As DataRow In rows
                    For Each col As ColumnSpec In flagged
                        Dim strParam As String = col.Source.Split("?"c)(0), strFlag As String = col.Source.Split("?"c)(1).TrimStart("!"c)
                        If Not params.ContainsKey(strFlag) OrElse (ToNumber(params(strFlag)) = 0) <> col.Source.Contains("?!") OrElse Not (params.ContainsKey(strParam) OrElse strParam.StartsWith("#")) Then Continue For
                        Dim strNew As String = If(strParam.StartsWith("#"), strParam.Substring(1), params(strParam))
                        Dim join As Match = Regex.Match(col.Name, "^(\w+)\.(\w+)\[(\w+)\]$")
                        If Not join.Success Then
                            Store.Put(row, col.Name, strNew)
                            Continue For
                        End If
                        Dim dtThere As DataTable = Store.GetTable(join.Groups(1).Value)
                        Dim strHere As String = Canon(Value(row, join.Groups(3).Value))
                        Dim there As List(Of DataRow) = dtThere.Rows.Cast(Of DataRow)().Where(Function(r) Canon(Value(r, join.Groups(3).Value)) = strHere).ToList()
                        If there.Count = 0 Then
                            Dim rowNew As DataRow = dtThere.NewRow()
                            Store.Put(rowNew, "_Time", Now.ToString("s", CultureInfo.InvariantCulture))
                            Store.Put(rowNew, "UserKey", Value(row, "UserKey"))
                            Store.Put(rowNew, join.Groups(3).Value, Value(row, join.Groups(3).Value))
                            dtThere.Rows.Add(rowNew)
                            there.Add(rowNew)
                        End If
                        there.ForEach(Sub(r) Store.Put(r, join.Groups(2).Value, strNew))
                        Store.Save(dtThere)
                    Next
                    For Each kv In params
                        If flagged.Count = 0 AndAlso Not spec.Filters.Any(Function(f) f.Split("="c).Last().Trim().Equals(kv.Key, StringComparison.OrdinalIgnoreCase)) AndAlso Not Keeps(spec, kv) Then Store.Put(row, kv.Key, kv.Value)
                    Next
                    ' A later column Name=#value is written as that value (a status the procedure sets),
                    ' Name=now as the server's time, Name=Col=#value?A:B as that choice read on the row.
                    For Each col As ColumnSpec In spec.Columns.Skip(1).Except(flagged).Where(Function(c) c.Source.StartsWith("#") OrElse c.Source = "now" OrElse c.Source.Contains("?"))
                        Store.Put(row, col.Name, Value(row, col.Source))
                    Next
                    Effects(spec, row)
                Next
                If rows.Count = 0 AndAlso spec.Verb = "save" Then
                    rows.Add(Insert(dt, spec, params))
                End If
                Store.Save(dt)
                ' An update's further lines write the rows they name too (a procedure with branches, each
                ' line's #value=Param choosing it); the answer counts them all.
                Dim dtUpdated As DataTable = Total(spec, rows, True)
                For Each specAlso As ProcSpec In spec.Also
                    dtUpdated.Rows(0)(0) = CDec(dtUpdated.Rows(0)(0)) + CDec(Run(strProc, params, specAlso).Rows(0)(0))
                Next
                Return dtUpdated
            Case "delete"
                rows = Matching(dt, spec.Filters, params, True)
                If rows.Count = 1 Then rows = InGroup(dt, spec, params, rows(0))
                Dim dtAnswer As DataTable = Total(spec, rows, True)
                For Each row As DataRow In rows
                    ' A delete's sixth part is read on the removed row and the call's parameters
                    ' (a reversal of what the row's insert wrote).
                    If spec.Effects.Count > 0 Then
                        Dim rowGiven As DataRow = dt.Clone().Rows.Add(row.ItemArray)
                        For Each kv In params.Where(Function(p) Store.Stored(rowGiven, p.Key) Is Nothing)
                            Store.Put(rowGiven, kv.Key, kv.Value)
                        Next
                        Effects(spec, rowGiven)
                    End If
                    dt.Rows.Remove(row)
                Next
                Store.Save(dt)
                Return dtAnswer
            Case "swap"
                ' Key1 and Key2 (Col=P1/P2: the parameters P1 and P2) name two rows (by the key column
                ' in filters); they exchange places.
                Dim strKey As String = spec.Filters(0).Split("="c)(0)
                Dim keyParams As String() = (spec.Filters(0) & "=Key1/Key2").Split("="c)(1).Split("/"c)
                Dim p1 As New Dictionary(Of String, String)(params, StringComparer.OrdinalIgnoreCase)
                Dim p2 As New Dictionary(Of String, String)(params, StringComparer.OrdinalIgnoreCase)
                p1(strKey) = If(params.ContainsKey(keyParams(0)), params(keyParams(0)), "")
                p2(strKey) = If(params.ContainsKey(keyParams(1)), params(keyParams(1)), "")
                Dim filters As New List(Of String) From {strKey, "UserKey"}
                Dim r1 As List(Of DataRow) = Matching(dt, filters, p1, True)
                Dim r2 As List(Of DataRow) = Matching(dt, filters, p2, True)
                rows = New List(Of DataRow)
                If r1.Count = 1 AndAlso r2.Count = 1 Then
                    Dim items As Object() = r1(0).ItemArray
                    r1(0).ItemArray = r2(0).ItemArray
                    r2(0).ItemArray = items
                    rows.AddRange({r1(0), r2(0)})
                    Store.Save(dt)
                End If
            Case Else
                Console.WriteLine("UNKNOWN VERB {0} of {1}", spec.Verb, strProc)
                Return New DataTable("item")
        End Select
        Return Total(spec, rows, True)
    End Function

    Friend Function Insert(dt As DataTable, spec As ProcSpec, params As Dictionary(Of String, String)) As DataRow
        Dim row As DataRow = dt.NewRow()
        For Each kv In params
            Store.Put(row, kv.Key, kv.Value)
        Next
        Store.Put(row, "_Time", Now.ToString("s", CultureInfo.InvariantCulture))
        If {"insert", "checkin"}.Contains(spec.Verb) AndAlso spec.Filters.Count > 0 Then
            ' The new key (an insert's, or a check-in's row): one more than the greatest the table
            ' ever issued, so a removed row's key never comes back.
            Dim strKey As String = spec.Filters(0).Split("="c)(0).Trim()
            Dim decMax As Decimal = 0
            If dt.ExtendedProperties.ContainsKey("LastKey") Then decMax = ToNumber(dt.ExtendedProperties("LastKey").ToString())
            For Each r As DataRow In dt.Rows
                decMax = Math.Max(decMax, ToNumber(If(Store.Stored(r, strKey), "0")))
            Next
            Store.Put(row, strKey, (decMax + 1).ToString(CultureInfo.InvariantCulture))
            dt.ExtendedProperties("LastKey") = (decMax + 1).ToString(CultureInfo.InvariantCulture)
        End If
        dt.Rows.Add(row)
        Return row
    End Function

    ' The writes a new row makes in other tables (a line's sixth part, the stored procedure's
    ' UPDATE): TABLE.Col[Key] (and &Flag..., columns that row must hold True, or &Col#value) of the rows whose Key
    ' equals the new row's (TABLE.Col[Key=KeyHere]: the new row's KeyHere) takes the source read on
    ' the new row; a source -Param or +Param changes it by that much. TABLE.Col[Key=new&C1&C2=Src] makes a new row of TABLE instead (an INSERT): its
    ' Key numbered as an insert numbers it, holding this row's UserKey, C1 and C2 (read from Src) and
    ' Col from the source.
    Friend Sub Effects(spec As ProcSpec, row As DataRow)
        For Each eff As ColumnSpec In spec.Effects
            Dim m As Match = Regex.Match(eff.Name, "^(\w+)(?:\.(\w+))?\[(\w+)(?:=(\w+))?((?:&\w+(?:#\w+)?)*)\]$")
            Dim made As Match = Regex.Match(eff.Name, "^(\w+)\.(\w+)\[(\w+)=new((?:&\w+(?:=\w+)?)*)\]$")
            Dim strHere As String = If(m.Success, Canon(Value(row, If(m.Groups(4).Success, m.Groups(4).Value, m.Groups(3).Value))), "")
            If {"0", "-1", ""}.Contains(strHere) AndAlso Not made.Success Then Continue For
            ' A source Src&Col&Col#value&Col>#value writes only where this row (or the call) holds
            ' Col True, Col as value, or Col above value.
            Dim conds As String() = Regex.Split(eff.Source, "&(?![^\[]*\])")
            Dim strSource As String = conds(0)
            If Not conds.Skip(1).All(Function(f) If(f.Contains(">#"), ToNumber(Value(row, f.Split(">"c)(0))) > ToNumber(f.Split("#"c)(1)), Canon(Value(row, f.Split("#"c)(0))) = If(f.Contains("#"), Canon(f.Split("#"c)(1)), "1"))) Then Continue For
            ' TABLE[Key]=delete: the rows of TABLE whose Key equals this row's are removed (a DELETE).
            If m.Success AndAlso Not m.Groups(2).Success Then
                Dim dtGone As DataTable = Store.GetTable(m.Groups(1).Value)
                For Each r As DataRow In dtGone.Rows.Cast(Of DataRow)().Where(Function(x) Canon(Value(x, m.Groups(3).Value)) = strHere).ToList()
                    dtGone.Rows.Remove(r)
                Next
                Store.Save(dtGone)
                Continue For
            End If
            ' A source that reads a join writes nothing where the join finds no row (an UPDATE ... FROM).
            If strSource.Contains("[") AndAlso Value(row, strSource.TrimStart("-"c, "+"c)) = "" Then Continue For
            Dim intSign As Integer = If(strSource.StartsWith("-"), -1, If(strSource.StartsWith("+"), 1, 0))
            If made.Success Then
                Dim dtNew As DataTable = Store.GetTable(made.Groups(1).Value)
                Dim given As New Dictionary(Of String, String) From {{"UserKey", Value(row, "UserKey")}}
                For Each strCol As String In made.Groups(4).Value.Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
                    given(strCol.Split("="c)(0)) = Value(row, strCol.Split("="c).Last())
                Next
                Dim rowNew As DataRow = Insert(dtNew, New ProcSpec With {.Verb = "insert", .Filters = {made.Groups(3).Value}.ToList()}, given)
                Store.Put(rowNew, made.Groups(2).Value, If(intSign = 0, Value(row, strSource), (intSign * ToNumber(Value(row, strSource.Substring(1)))).ToString(CultureInfo.InvariantCulture)))
                Store.Save(dtNew)
                Continue For
            End If
            Dim dtThere As DataTable = Store.GetTable(m.Groups(1).Value)
            Dim flags As String() = m.Groups(5).Value.Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
            For Each r As DataRow In dtThere.Rows
                If Canon(Value(r, m.Groups(3).Value)) <> strHere OrElse Not flags.All(Function(f) Canon(Value(r, f.Split("#"c)(0))) = If(f.Contains("#"), Canon(f.Split("#"c)(1)), "1")) Then Continue For
                ' A ...Date column is moved by that many days (a pass's end by a 연기); one never written stays.
                Dim strCol As String = m.Groups(2).Value
                Dim dtmWas As DateTime
                Dim blnDate As Boolean = strCol.EndsWith("Date")
                If intSign <> 0 AndAlso blnDate AndAlso Not DateTime.TryParse(Store.Stored(r, strCol), dtmWas) Then Continue For
                Dim dblBy As Double = If(intSign = 0, 0, intSign * ToNumber(Value(row, strSource.Substring(1))))
                Store.Put(r, strCol, If(intSign = 0, Value(row, strSource), If(blnDate, dtmWas.AddDays(dblBy).ToString("s", CultureInfo.InvariantCulture),
                    (ToNumber(Value(r, strCol)) + dblBy).ToString(CultureInfo.InvariantCulture))))
            Next
            Store.Save(dtThere)
        Next
    End Sub

    ' A later filter unique(Col+Col2) of an insert or a save: where a row other than those the call
    ' names already holds the call's values in those columns (a name taken, a locker in use), nothing
    ' is stored and the answer is -1 (unique(Col+Col2)#value: that value); else Nothing.
    Private Function Taken(spec As ProcSpec, dt As DataTable, params As Dictionary(Of String, String), rows As List(Of DataRow)) As DataTable
        For Each strUnique As String In spec.Filters.Skip(1).Where(Function(f) f.StartsWith("unique("))
            If Matching(dt, strUnique.Substring(7, strUnique.IndexOf(")"c) - 7).Split("+"c).ToList(), params, True).Except(rows).Any() Then
                Dim dtTaken As DataTable = Answer(KeyColumns(spec), New List(Of DataRow) From {dt.NewRow()}, Nothing)
                dtTaken.Rows(0)(0) = If(strUnique.Contains(")#"), ToNumber(strUnique.Substring(strUnique.IndexOf(")#") + 2)), -1D)
                Return dtTaken
            End If
        Next
        Return Nothing
    End Function

    ' A later filter group(GroupCol+DateCol) widens an edit or a delete of one row (a repeated plan
    ' or booking) by the call's GroupModifyType: 2 to the rows of its group (the same GroupCol, not
    ' 0) dated at or after it, 3 to all of its group; else (1, 0 or none) the row alone. The row
    ' comes first.
    Private Function InGroup(dt As DataTable, spec As ProcSpec, params As Dictionary(Of String, String), row As DataRow) As List(Of DataRow)
        Dim rows As New List(Of DataRow) From {row}
        Dim strGroup As String = spec.Filters.FirstOrDefault(Function(f) f.StartsWith("group("))
        Dim strType As String = Nothing
        If strGroup Is Nothing OrElse Not params.TryGetValue("GroupModifyType", strType) OrElse ToNumber(strType) < 2 Then Return rows
        Dim cols As String() = strGroup.Substring(6).TrimEnd(")"c).Split("+"c)
        Dim strKey As String = Canon(Value(row, cols(0)))
        If {"0", "-1", ""}.Contains(strKey) Then Return rows
        rows.AddRange(dt.Rows.Cast(Of DataRow)().Where(Function(r) r IsNot row AndAlso Canon(Value(r, "UserKey")) = Canon(Value(row, "UserKey")) AndAlso Canon(Value(r, cols(0))) = strKey AndAlso
                          (ToNumber(strType) >= 3 OrElse ToDate(Value(r, cols(1)), r) >= ToDate(Value(row, cols(1)), row))))
        Return rows
    End Function

    ' Whether an edit leaves a stored column as it is: a later column Name=once, or Name=ifgiven
    ' where the call gives it empty (a password left blank on an edit).
    Private Function Keeps(spec As ProcSpec, kv As KeyValuePair(Of String, String)) As Boolean
        Return spec.Columns.Skip(1).Any(Function(c) c.Name.Equals(kv.Key, StringComparison.OrdinalIgnoreCase) AndAlso (c.Source = "once" OrElse (c.Source = "ifgiven" AndAlso kv.Value = "")))
    End Function

    ' An insert answers the columns the schema names, else its key column.
    Private Function KeyColumns(spec As ProcSpec) As List(Of ColumnSpec)
        If spec.Columns.Count > 0 OrElse spec.Filters.Count = 0 Then Return spec.Columns
        Return New List(Of ColumnSpec) From {New ColumnSpec(spec.Filters(0))}
    End Function

    ' Rows whose filter columns equal the parameters given (a filter Col=Param compares column Col
    ' with parameter Param, Col=#value with that value). With blnNeedOne (update, delete), a call
    ' that gives none of the filters names no row.
    Friend Function Matching(dt As DataTable, filters As List(Of String), params As Dictionary(Of String, String), blnNeedOne As Boolean, Optional ByRef intNarrowing As Integer = 0) As List(Of DataRow)
        ' last(Key): of the rows the filters before it leave, only the last (the latest written) of
        ' each Key goes on to the filters after it (a member's latest check-in, then whether it's in);
        ' last(Key/DateCol): the latest by DateCol, ties the last written.
        Dim intLast As Integer = filters.FindIndex(Function(f) f.StartsWith("last("))
        If intLast >= 0 Then
            Dim parts As String() = filters(intLast).Substring(5).TrimEnd(")"c).Split("/"c)
            Dim before As IEnumerable(Of DataRow) = Matching(dt, filters.Take(intLast).ToList(), params, blnNeedOne)
            If parts.Length > 1 Then before = before.OrderBy(Function(r) ToDate(Value(r, parts(1)), r))
            Dim lasts As List(Of DataRow) = before.GroupBy(Function(r) Canon(Value(r, parts(0)))).Select(Function(g) g.Last()).ToList()
            Return Matching(dt, filters.Skip(intLast + 1).ToList(), params, False).Where(Function(r) lasts.Contains(r)).ToList()
        End If
        Dim given As New List(Of String())
        Dim searches As New List(Of String())
        Dim ranges As New List(Of String())
        Dim eithers As New List(Of List(Of DataRow))
        Dim subs As New List(Of KeyValuePair(Of String, HashSet(Of String)))
        For Each strFilter As String In filters
            ' A filter ending "unless Param=v1/v2" doesn't narrow where the parameter is one of those
            ' values (a choice that means "all", a flag that lifts the filter) or isn't given.
            Dim f As String = strFilter
            Dim unless As Match = Regex.Match(f, "^(.+?)\s+unless\s+(\w+)=(.+)$")
            If unless.Success Then
                Dim strGiven As String = Nothing
                If Not params.TryGetValue(unless.Groups(2).Value, strGiven) OrElse unless.Groups(3).Value.Split("/"c).Any(Function(v) Canon(v) = Canon(strGiven)) Then Continue For
                f = unless.Groups(1).Value
            End If
            ' F1 or F2: the rows that any of its parts lets through, each read as a filter of its
            ' own; a part that doesn't narrow (a choice not made) is left out, and where none is
            ' left the filter doesn't narrow.
            If f.Contains(" or ") Then
                Dim anyOf As List(Of DataRow) = Nothing
                For Each strPart As String In Regex.Split(f, "\s+or\s+")
                    Dim intPart As Integer = 0
                    Dim some As List(Of DataRow) = Matching(dt, {strPart}.ToList(), params, False, intPart)
                    If intPart > 0 Then anyOf = If(anyOf, New List(Of DataRow)).Union(some).ToList()
                Next
                If anyOf IsNot Nothing Then eithers.Add(anyOf)
                Continue For
            End If
            ' Filter?Param=value: the filter holds only where the call gives Param as that value
            ' (one choice of a list, such as 재직 or 퇴사); ?P1=v1&P2=v2: where it gives each.
            ' Such a filter narrows even where its parameter is 0 (the owner's own LoginKey). A
            ' search's ? is a column's choice (Col=#value?A:B), not this.
            Dim blnChosen As Boolean = f.Contains("?") AndAlso Not f.Contains("~")
            If blnChosen Then
                If Not f.Substring(f.IndexOf("?"c) + 1).Split("&"c).All(Function(c) params.ContainsKey(c.Split("="c)(0).Trim()) AndAlso Canon(params(c.Split("="c)(0).Trim())) = Canon(c.Split("="c)(1))) Then Continue For
                f = f.Substring(0, f.IndexOf("?"c)).Trim()
            End If
            ' Col in NAME: the rows whose Col is among the first column's values of the rows that
            ' line NAME's filters leave for this call (a subquery: a member list's shared filters).
            Dim inLine As Match = Regex.Match(f, "^(\w+)\s+in\s+(\w+)$")
            If inLine.Success Then
                Dim spec As ProcSpec = Schema.Procs(inLine.Groups(2).Value)
                subs.Add(New KeyValuePair(Of String, HashSet(Of String))(inLine.Groups(1).Value, New HashSet(Of String)(Matching(Store.GetTable(spec.Table), spec.Filters, params, False).Select(Function(r) Canon(Value(r, spec.Columns(0).Source))))))
                Continue For
            End If
            ' Col1+Col2~Param: a keyword search; the row has the parameter's text in one of the
            ' columns (an empty keyword doesn't narrow).
            ' Col>=Param, Col<=Param: a range (dates or numbers); a date bound with no time of day
            ' takes in that whole day. Col>=now-Param: within the last Param days (now-#0: today). Col<Param,
            ' Col>Param: the bound itself left out (times that meet but don't overlap).
            If (f.Contains(">") OrElse f.Contains("<")) AndAlso Not f.Contains("[") Then
                ' The column may be a part of a date (year(Col) < RegYear), the bound a fixed #value
                ' (UnPayPrice>#0, LimitDate>=now-#0: from today).
                Dim range As Match = Regex.Match(f, "^([\w()/@]+)\s*([<>]=?)\s*(now-)?(#?-?\w+)$")
                ' Col>now: the bound is the server's time (a reservation still to come).
                Dim strBound As String = If(range.Groups(4).Value.StartsWith("#"), range.Groups(4).Value.Substring(1), If(range.Groups(4).Value = "now", Now.ToString("s", CultureInfo.InvariantCulture), Nothing))
                If range.Success AndAlso (strBound IsNot Nothing OrElse params.TryGetValue(range.Groups(4).Value, strBound)) AndAlso strBound.Trim().Length > 0 Then
                    If range.Groups(3).Success Then strBound = Today.AddDays(-ToNumber(strBound)).ToString("s", CultureInfo.InvariantCulture)
                    ranges.Add({range.Groups(1).Value, range.Groups(2).Value, strBound})
                End If
                Continue For
            End If
            If f.Contains("~") Then
                Dim strWord As String = Nothing
                If params.TryGetValue(f.Split("~"c)(1).Trim(), strWord) AndAlso strWord.Trim().Length > 0 Then searches.Add({f.Split("~"c)(0), strWord.Trim().ToLowerInvariant()})
                Continue For
            End If
            ' The column is all before the last = (a join's key may hold one).
            Dim parts As String() = If(f.Contains("="), {f.Substring(0, f.LastIndexOf("="c)), f.Substring(f.LastIndexOf("="c) + 1)}, {f})
            Dim strParam As String = parts(parts.Length - 1).Trim()
            ' Col!=#value (Col!=Param): the rows whose column isn't that value.
            Dim strLeft As String = parts(0).Trim(), strNot As String = If(strLeft.EndsWith("!"), "!", "")
            If strParam.StartsWith("#") Then
                given.Add({strLeft.TrimEnd("!"c), strParam.Substring(1), strNot})
                Continue For
            End If
            If Not params.ContainsKey(strParam) Then Continue For
            ' A key filter (...Key, ...Idx, or a join TABLE.Key[...]), or one on a part of a date
            ' (year(Col)...), given as 0, -1 or "" (the program's "all"), and any filter given as -1
            ' (a list's header), doesn't narrow a select.
            Dim strCol As String = Regex.Replace(strLeft, "\[.*\]$", "")
            If Not blnNeedOne AndAlso Not blnChosen AndAlso ((strCol.EndsWith("Key") OrElse strCol.EndsWith("Idx") OrElse strCol.EndsWith(")")) AndAlso {"0", "-1", ""}.Contains(Canon(params(strParam))) OrElse Canon(params(strParam)) = "-1") Then Continue For
            given.Add({strLeft.TrimEnd("!"c), params(strParam), strNot})
        Next
        Dim rows As New List(Of DataRow)
        intNarrowing = given.Count + searches.Count + ranges.Count + eithers.Count + subs.Count
        If blnNeedOne AndAlso given.Count = 0 Then Return rows
        For Each row As DataRow In dt.Rows
            If given.All(Function(f) Holds(row, f(0), f(1)) <> (f(2) = "!")) AndAlso
               searches.All(Function(f) f(0).Split("+"c).Any(Function(c) Value(row, c.Trim()).ToLowerInvariant().Contains(f(1)))) AndAlso
               ranges.All(Function(f) InRange(Value(row, f(0)), f(1), f(2), row)) AndAlso eithers.All(Function(l) l.Contains(row)) AndAlso
               subs.All(Function(f) f.Value.Contains(Canon(Value(row, f.Key)))) Then rows.Add(row)
        Next
        Return rows
    End Function

    ' A filter on a join TABLE.Col[Key] holds where any row of TABLE joined to this one has the
    ' value (one of a plan's members); other filters compare the column's own value. The key may
    ' add conditions on that row, &Col=#v, &Col>=#v, &Col<=#v (a member holding a pass); Col may be
    ' a part of a date (daysago(SellDate)<=#30) and the bound a parameter (SellDate>=PayStart: a
    ' bound the call doesn't give, or gives empty, holds).
    Private Function Holds(row As DataRow, strCol As String, strValue As String) As Boolean
        Dim join As Match = Regex.Match(strCol, "^(\w+)\.(\w+)\[(\w+)((?:&[\w()]+[<>]?=#?-?\w+)*)\]$")
        If Not join.Success Then Return Canon(Value(row, strCol)) = Canon(strValue)
        Dim strHere As String = Canon(Value(row, join.Groups(3).Value))
        Dim conds As List(Of Match) = join.Groups(4).Value.Split({"&"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(c) Regex.Match(c, "^([\w()]+)([<>]?)=(#?)(-?\w+)$")).ToList()
        Dim fnBound = Function(c As Match) If(c.Groups(3).Value = "#", c.Groups(4).Value, Value(row, "@" & c.Groups(4).Value))
        Return Store.GetTable(join.Groups(1).Value).Rows.Cast(Of DataRow)().Any(Function(r) Canon(Value(r, join.Groups(3).Value)) = strHere AndAlso Canon(Value(r, join.Groups(2).Value)) = Canon(strValue) AndAlso
            conds.All(Function(c) fnBound(c).Trim() = "" OrElse If(c.Groups(2).Value = "", Canon(Value(r, c.Groups(1).Value)) = Canon(fnBound(c)), InRange(Value(r, c.Groups(1).Value), c.Groups(2).Value & "=", fnBound(c), r))))
    End Function

    ' One row: the count of the rows (or, for sum, the total of the first column's source) in the
    ' first column; the other columns from the first of the rows, or their plain values.
    Private Function Total(spec As ProcSpec, rows As List(Of DataRow), blnCount As Boolean) As DataTable
        Dim cols As List(Of ColumnSpec) = If(spec.Columns.Count > 0, spec.Columns, New List(Of ColumnSpec) From {New ColumnSpec("Cnt")})
        Dim decTotal As Decimal = 0
        For Each row As DataRow In rows
            decTotal += If(blnCount, 1D, ToNumber(Value(row, cols(0).Source)))
        Next
        Dim rowFrom As DataRow = If(rows.Count > 0, rows(0), New DataTable().NewRow())
        Dim dt As DataTable = Answer(cols.Skip(1).ToList(), New List(Of DataRow) From {rowFrom}, Nothing)
        dt.Columns.Add(cols(0).Name, GetType(Decimal)).SetOrdinal(0)
        ' A first column Name=#value answers that value (a procedure that answers success).
        dt.Rows(0)(0) = If(cols(0).Source.StartsWith("#"), ToNumber(cols(0).Source.Substring(1)), decTotal)
        Return dt
    End Function

    ' The stored text of a column, or the plain value of its kind where it was never written.
    Friend Function Value(row As DataRow, strCol As String) As String
        If strCol.Equals("now", StringComparison.OrdinalIgnoreCase) Then Return Now.ToString("s", CultureInfo.InvariantCulture)
        If strCol.StartsWith("#") Then Return strCol.Substring(1)
        If strCol.StartsWith("@") Then Return If(CallParams.ContainsKey(strCol.Substring(1)), CallParams(strCol.Substring(1)), "")
        ' Col else Src: Col as stored, or Src where the row never had Col written (a setting not yet
        ' saved answers the program's default); a join TABLE.Col[Key] else Src: Src where the join finds no value.
        Dim fallback As Match = Regex.Match(strCol, "^(\w+|\w+\.\w+\[\w+\]) else (.+)$")
        If fallback.Success AndAlso fallback.Groups(1).Value.Contains("[") Then
            Dim strJoined As String = Value(row, fallback.Groups(1).Value)
            Return If(strJoined <> "", strJoined, Value(row, fallback.Groups(2).Value))
        End If
        If fallback.Success Then Return If(Store.Stored(row, fallback.Groups(1).Value), Value(row, fallback.Groups(2).Value))
        ' Col with {macro}=Src: Col's text with each {macro} in it replaced by Src's value (the
        ' service filling a message's {이름} with its recipient's name).
        Dim fill As Match = Regex.Match(strCol, "^(\w+) with (\{[^}]+\})=(.+)$")
        If fill.Success Then Return Value(row, fill.Groups(1).Value).Replace(fill.Groups(2).Value, Value(row, fill.Groups(3).Value))
        ' 'text {Col} text {Col:format}': a text made of the row's values (a date in the format given,
        ' {Col%N} the number modulo N); {files}: the address the stand-in serves uploads under.
        If strCol.StartsWith("'") Then
            Return Regex.Replace(strCol.Trim("'"c), "\{(\w+)(?:%(\d+))?(?::([^}]+))?\}", Function(m) If(m.Groups(1).Value = "files", Program.FilesUrl,
                If(m.Groups(3).Success, ToDate(Value(row, m.Groups(1).Value), row).ToString(m.Groups(3).Value, CultureInfo.InvariantCulture),
                If(m.Groups(2).Success, (ToNumber(Value(row, m.Groups(1).Value)) Mod CInt(m.Groups(2).Value)).ToString(CultureInfo.InvariantCulture), Value(row, m.Groups(1).Value)))))
        End If
        ' floor(Col/N)*M: the value down to a multiple (floor(TempHigh/5)*5: its 5-degree band).
        Dim band As Match = Regex.Match(strCol, "^floor\((\w+)/(\d+)\)\*(\d+)$")
        If band.Success Then Return (Math.Floor(ToNumber(Value(row, band.Groups(1).Value)) / CDec(band.Groups(2).Value)) * CDec(band.Groups(3).Value)).ToString(CultureInfo.InvariantCulture)
        ' day(Col), month(Col), year(Col), hour(Col), weekday(Col): a part of a date (weekday 1 is
        ' Sunday); daysago(Col): the whole days from the date to today (0 today).
        Dim part As Match = Regex.Match(strCol, "^(day|month|year|hour|weekday|daysago)\((\w+)\)$")
        If part.Success Then
            Dim dtm As DateTime = ToDate(Value(row, part.Groups(2).Value), row)
            Return CStr(Choose(Array.IndexOf({"day", "month", "year", "hour", "weekday", "daysago"}, part.Groups(1).Value) + 1, dtm.Day, dtm.Month, dtm.Year, dtm.Hour, CInt(dtm.DayOfWeek) + 1, (Today - dtm.Date).Days))
        End If
        ' next(Month/Day/From): the first date on or after From (a column, now or @Param) that falls
        ' on that month and day (a birthday's next return); never where there is none.
        Dim nxt As Match = Regex.Match(strCol, "^next\((\w+)/(\w+)/(@?\w+)\)$")
        If nxt.Success Then
            Dim intMonth As Integer = CInt(ToNumber(Value(row, nxt.Groups(1).Value))), intDay As Integer = CInt(ToNumber(Value(row, nxt.Groups(2).Value)))
            Dim dtmFrom As DateTime = ToDate(Value(row, nxt.Groups(3).Value), row).Date
            For intYear As Integer = dtmFrom.Year To dtmFrom.Year + 8
                If intMonth >= 1 AndAlso intMonth <= 12 AndAlso intDay >= 1 AndAlso intDay <= Date.DaysInMonth(intYear, intMonth) AndAlso New Date(intYear, intMonth, intDay) >= dtmFrom Then Return New Date(intYear, intMonth, intDay).ToString("s", CultureInfo.InvariantCulture)
            Next
            Return Date.MaxValue.ToString("s", CultureInfo.InvariantCulture)
        End If
        ' list(TABLE[Key]:Src): Src read on each row of TABLE whose Key is this row's, the values not
        ' empty joined by ", " (a member's tag names).
        Dim many As Match = Regex.Match(strCol, "^list\((\w+)\[(\w+)\]:(.+)\)$")
        If many.Success Then Return String.Join(", ", Store.GetTable(many.Groups(1).Value).Rows.Cast(Of DataRow)().Where(Function(r) Canon(Value(r, many.Groups(2).Value)) = Canon(Value(row, many.Groups(2).Value))).Select(Function(r) Value(r, many.Groups(3).Value)).Where(Function(v) v <> ""))
        ' TABLE.Col[Key] or TABLE.Col[KeyThere=KeyHere]: Col of the row of TABLE whose key equals
        ' this row's (the stored procedures' join); "" where there is none. A number column other
        ' than a key adds up over all the rows that match (a total, such as a member's points). A+B adds two sources.
        ' Col=#value?A:B: source A where the row's Col is value, else source B (a CASE WHEN); the value
        ' may be another source (Col=TABLE.Col[Key]?A:B: where the row is the first that join finds).
        Dim choice As Match = Regex.Match(strCol, "^(\w+)=([^?]+)\?([^:]+):(.+)$")
        If choice.Success Then Return Value(row, If(Canon(Value(row, choice.Groups(1).Value)) = Canon(Value(row, choice.Groups(2).Value)), choice.Groups(3).Value, choice.Groups(4).Value))
        ' -Col: the value negated (a stock movement out).
        If strCol.StartsWith("-") Then Return (-ToNumber(Value(row, strCol.Substring(1)))).ToString(CultureInfo.InvariantCulture)
        If strCol.Contains("+") Then Return strCol.Split("+"c).Sum(Function(s) ToNumber(Value(row, s.Trim()))).ToString(CultureInfo.InvariantCulture)
        ' Keys A/B/...: the first whose value here isn't empty names the row; KeyThere$=KeyHere: the
        ' key there ends with the value here (a number given in part, such as a phone's last digits).
        ' KeyHere may itself be a join (TABLE.Col[KeyThere=T2.Col2[Key]]: a row reached through another).
        ' Key&Key2There=Key2Here: every pair holds; a KeyHere @Param is the call's parameter (a row of
        ' a service list joined to the account's own row of it). Key&ColThere>#value: only the rows
        ' there whose Col is above the value (a sale's earned points, not those spent).
        ' last(TABLE.Col[...]): Col of the last written of the rows the join finds; .../DateCol): of the one
        ' latest by DateCol, ties the last written (a member's latest sale);
        ' min(...), max(...): the earliest or latest date of them (a member's first entry of a day).
        Dim pick As Match = Regex.Match(strCol, "^(last|min|max)\((\w+\.\w+\[.+\])(?:/(\w+))?\)$")
        If pick.Success Then strCol = pick.Groups(2).Value
        Dim join As Match = Regex.Match(strCol, "^(\w+)\.(\w+)\[(.+)\]$")
        If join.Success Then
            For Each strKeys As String In join.Groups(3).Value.Split("/"c)
                Dim pairs As String() = Regex.Split(strKeys, "&(?![^\[]*\])")
                Dim fnHere = Function(strPair As String) strPair.Substring(strPair.IndexOf("="c) + 1)
                Dim strThere As String = pairs(0).Split("="c)(0).TrimEnd("$"c)
                Dim blnEnds As Boolean = pairs(0).Contains("$=")
                Dim strHere As String = Canon(Value(row, fnHere(pairs(0))))
                If {"0", "-1", ""}.Contains(strHere) Then Continue For
                If blnEnds Then strHere = Value(row, fnHere(pairs(0))).Trim()
                Dim matches As List(Of DataRow) = Store.GetTable(join.Groups(1).Value).Rows.Cast(Of DataRow)().Where(Function(r) If(blnEnds, Value(r, strThere).Trim().EndsWith(strHere), Canon(Value(r, strThere)) = strHere) AndAlso
                    pairs.Skip(1).All(Function(p) If(p.Contains(">"), ToNumber(Value(r, p.Split(">"c)(0))) > ToNumber(Value(row, p.Split(">"c)(1))), Canon(Value(r, p.Split("="c)(0))) = Canon(Value(row, fnHere(p)))))).ToList()
                If matches.Count = 0 Then Return ""
                If pick.Success Then
                    If pick.Groups(1).Value <> "last" OrElse pick.Groups(3).Success Then matches = matches.OrderBy(Function(r) ToDate(Value(r, If(pick.Groups(3).Success, pick.Groups(3).Value, join.Groups(2).Value)), r)).ToList()
                    Return Value(If(pick.Groups(1).Value = "min", matches(0), matches.Last()), join.Groups(2).Value)
                End If
                If ColumnSpec.KindOf(join.Groups(2).Value) <> "n" OrElse join.Groups(2).Value.EndsWith("Key") Then Return Value(matches(0), join.Groups(2).Value)
                Return matches.Sum(Function(r) ToNumber(Value(r, join.Groups(2).Value))).ToString(CultureInfo.InvariantCulture)
            Next
            Return ""
        End If
        Dim strValue As String = Store.Stored(row, strCol)
        If strValue IsNot Nothing Then Return strValue
        Select Case ColumnSpec.KindOf(strCol)
            Case "b" : Return "False"
            Case "n" : Return "0"
            Case "d" : Return If(Store.Stored(row, "_Time"), "")
        End Select
        Return ""
    End Function

    ' A value against a range's bound: numbers as numbers, else dates, where a bound at midnight
    ' is an upper bound over its whole day.
    Private Function InRange(strValue As String, strOp As String, strBound As String, row As DataRow) As Boolean
        Dim decValue, decBound As Decimal
        If Decimal.TryParse(strValue, NumberStyles.Number, CultureInfo.InvariantCulture, decValue) AndAlso Decimal.TryParse(strBound, NumberStyles.Number, CultureInfo.InvariantCulture, decBound) Then
            Dim intCompare As Integer = decValue.CompareTo(decBound)
            Return If(strOp.StartsWith(">"), intCompare > 0, intCompare < 0) OrElse (strOp.EndsWith("=") AndAlso intCompare = 0)
        End If
        Dim dtmValue As DateTime = ToDate(strValue, row)
        Dim dtmBound As DateTime = ToDate(strBound, Nothing)
        If strOp = ">" Then Return dtmValue > dtmBound
        If strOp = "<" Then Return dtmValue < dtmBound
        If strOp = ">=" Then Return dtmValue >= dtmBound
        If dtmBound = dtmBound.Date Then Return dtmValue < dtmBound.AddDays(1)
        Return dtmValue <= dtmBound
    End Function

    Friend Function Canon(strValue As String) As String
        Dim blnValue As Boolean
        Dim decValue As Decimal
        If Boolean.TryParse(strValue, blnValue) Then Return If(blnValue, "1", "0")
        If Decimal.TryParse(strValue, NumberStyles.Any, CultureInfo.InvariantCulture, decValue) Then Return decValue.ToString("0.############", CultureInfo.InvariantCulture)
        Return strValue.Trim().ToLowerInvariant()
    End Function

    Private Function IsBoolean(strValue As String) As Boolean
        Dim blnValue As Boolean
        Return strValue.Length = 0 OrElse Boolean.TryParse(strValue, blnValue)
    End Function

    Friend Function ToNumber(strValue As String) As Decimal
        Dim decValue As Decimal
        Dim blnValue As Boolean
        If Decimal.TryParse(strValue, NumberStyles.Any, CultureInfo.InvariantCulture, decValue) Then Return decValue
        If Decimal.TryParse(strValue, NumberStyles.Any, CultureInfo.CurrentCulture, decValue) Then Return decValue
        If Boolean.TryParse(strValue, blnValue) Then Return If(blnValue, 1D, 0D)
        Return 0D
    End Function

    Friend Function ToDate(strValue As String, row As DataRow) As DateTime
        Dim dtmValue As DateTime
        If DateTime.TryParse(strValue, CultureInfo.CurrentCulture, DateTimeStyles.None, dtmValue) Then Return dtmValue
        If DateTime.TryParse(strValue, CultureInfo.InvariantCulture, DateTimeStyles.None, dtmValue) Then Return dtmValue
        If row IsNot Nothing AndAlso DateTime.TryParse(Store.Stored(row, "_Time"), CultureInfo.InvariantCulture, DateTimeStyles.None, dtmValue) Then Return dtmValue
        Return Now
    End Function

    ' The answer: each schema column (then, for a select, the table's other stored columns) typed by
    ' its kind, so that CBool, CInt and CDate read it and an empty answer still has its columns.
    Friend Function Answer(cols As List(Of ColumnSpec), rows As List(Of DataRow), dtFrom As DataTable) As DataTable
        Dim allCols As New List(Of ColumnSpec)(cols)
        If dtFrom IsNot Nothing Then
            For Each dc As DataColumn In dtFrom.Columns
                If Not dc.ColumnName.StartsWith("_") AndAlso Not allCols.Any(Function(c) c.Name.Equals(dc.ColumnName, StringComparison.OrdinalIgnoreCase)) Then
                    allCols.Add(New ColumnSpec(dc.ColumnName))
                End If
            Next
        End If

        Dim dt As New DataTable("item")
        For Each col As ColumnSpec In allCols
            If dt.Columns.Contains(col.Name) Then Continue For
            Dim t As Type = GetType(String)
            Select Case col.Kind
                Case "b"
                    ' A TF column that holds numbers (a mode 0, 1, 2...) answers numbers.
                    t = If(rows.All(Function(r) IsBoolean(Value(r, col.Source))), GetType(Boolean), GetType(Integer))
                Case "n" : t = GetType(Decimal)
                Case "d" : t = GetType(DateTime)
                Case "x" : t = GetType(Byte())
            End Select
            Dim dc As DataColumn = dt.Columns.Add(col.Name, t)
            If t Is GetType(DateTime) Then dc.DateTimeMode = DataSetDateTime.Unspecified
        Next
        For Each row As DataRow In rows
            Dim drNew As DataRow = dt.NewRow()
            For Each col As ColumnSpec In allCols
                Dim strValue As String = Value(row, col.Source)
                Dim dc As DataColumn = dt.Columns(col.Name)
                If dc.DataType Is GetType(Boolean) Then
                    drNew(dc) = strValue.Length > 0 AndAlso Boolean.Parse(strValue)
                ElseIf dc.DataType Is GetType(Integer) Then
                    drNew(dc) = CInt(ToNumber(strValue))
                ElseIf dc.DataType Is GetType(Decimal) Then
                    drNew(dc) = ToNumber(strValue)
                ElseIf dc.DataType Is GetType(DateTime) Then
                    drNew(dc) = ToDate(strValue, row)
                ElseIf dc.DataType Is GetType(Byte()) Then
                    drNew(dc) = Convert.FromBase64String(strValue)
                Else
                    drNew(dc) = strValue
                End If
            Next
            dt.Rows.Add(drNew)
        Next
        Return dt
    End Function

    Public Function ToXml(dtItem As DataTable) As String
        Dim ds As New DataSet("NewDataSet")
        ds.Tables.Add(dtItem)
        Dim dtResult As DataTable = ds.Tables.Add("result")
        dtResult.Columns.Add("result_code")
        dtResult.Rows.Add("0")
        Using sw As New StringWriter()
            ds.WriteXml(sw, XmlWriteMode.WriteSchema)
            Return sw.ToString()
        End Using
    End Function
End Module
