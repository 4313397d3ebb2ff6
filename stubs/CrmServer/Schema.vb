' Stand-in for the maker's data service: reads schema.txt, one line per procedure the program calls:
'   PROC | verb | TABLE | filters | columns
' filters: the columns that name rows (for insert: the key column it numbers; for swap: the key
' column that Key1 and Key2 name). columns: what the answer carries, each Name[:kind][=source],
' kind b (True/False), n (number), d (date) or s (text) where the name doesn't tell it, source
' another stored column, or "now" for the server's time.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class ColumnSpec
    Public Name As String
    Public Kind As String
    Public Source As String

    Public Sub New(strSpec As String)
        ' The name ends at the first = outside brackets (a write's TABLE.Col[Key=new&...] holds some).
        Dim eq As Match = Regex.Match(strSpec, "=(?![^\[]*\])")
        Dim intEq As Integer = If(eq.Success, eq.Index, -1)
        If intEq >= 0 Then
            Source = strSpec.Substring(intEq + 1).Trim()
            strSpec = strSpec.Substring(0, intEq)
        End If
        Dim intColon As Integer = strSpec.IndexOf(":"c)
        If intColon >= 0 Then
            Kind = strSpec.Substring(intColon + 1).Trim()
            strSpec = strSpec.Substring(0, intColon)
        End If
        Name = strSpec.Trim()
        If String.IsNullOrEmpty(Kind) Then Kind = KindOf(Name)
        If String.IsNullOrEmpty(Source) Then Source = Name
    End Sub

    ' The plain kind a column's name tells.
    Public Shared Function KindOf(strName As String) As String
        If strName.EndsWith("TF") Then Return "b"
        For Each strEnd As String In {"Date", "Time", "DateTime", "Dt"}
            If strName.EndsWith(strEnd) Then Return "d"
        Next
        For Each strEnd As String In {"Key", "Cnt", "Count", "Price", "Point", "Amount", "Amt", "Qty", "Sum", "Total", "Money", "Rate", "Idx", "Seq", "Color", "Days"}
            If strName.EndsWith(strEnd) Then Return "n"
        Next
        Return "s"
    End Function
End Class

Public Class ProcSpec
    Public Name As String
    Public Verb As String
    Public Table As String
    Public Filters As New List(Of String)
    Public Columns As New List(Of ColumnSpec)
    ' Writes the procedure makes in other tables (the line's sixth part; see Verbs.Effects).
    Public Effects As New List(Of ColumnSpec)
    ' Further lines of the same group procedure: their rows follow this line's (a UNION); of an
    ' update: each writes the rows it names too.
    Public Also As New List(Of ProcSpec)
End Class

Public Module Schema
    Public Procs As New Dictionary(Of String, ProcSpec)(StringComparer.OrdinalIgnoreCase)

    Public Sub Load(strFile As String)
        For Each strLine As String In File.ReadAllLines(strFile)
            If strLine.Trim().Length = 0 OrElse strLine.TrimStart().StartsWith("#") Then Continue For
            Dim parts As String() = strLine.Split("|"c)
            Dim spec As New ProcSpec With {.Name = parts(0).Trim(), .Verb = parts(1).Trim().ToLower(), .Table = parts(2).Trim()}
            If parts.Length > 3 Then
                For Each s As String In parts(3).Split(","c)
                    If s.Trim().Length > 0 Then spec.Filters.Add(s.Trim())
                Next
            End If
            If parts.Length > 4 Then
                For Each s As String In parts(4).Split(","c)
                    If s.Trim().Length > 0 Then spec.Columns.Add(New ColumnSpec(s))
                Next
            End If
            If parts.Length > 5 Then
                For Each s As String In parts(5).Split(","c)
                    If s.Trim().Length > 0 Then spec.Effects.Add(New ColumnSpec(s))
                Next
            End If
            If {"group", "update"}.Contains(spec.Verb) AndAlso Procs.ContainsKey(spec.Name) AndAlso Procs(spec.Name).Verb = spec.Verb Then
                Procs(spec.Name).Also.Add(spec)
            Else
                Procs(spec.Name) = spec
            End If
        Next
    End Sub
End Module
