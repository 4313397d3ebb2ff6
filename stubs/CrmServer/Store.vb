' Stand-in for the maker's data service: one table per entity, each kept as an XML file
' (<TABLE>.xml) in the data folder given on the command line. Values are kept as the program sent
' them; the hidden column _Time holds each row's time.
Imports System.IO

Public Module Store
    Public Folder As String = ""
    Private ReadOnly Tables As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)

    Public Function GetTable(strName As String) As DataTable
        Dim dt As DataTable = Nothing
        If Tables.TryGetValue(strName, dt) Then Return dt
        dt = New DataTable(strName)
        Dim strFile As String = Path.Combine(Folder, strName & ".xml")
        ' A table the data folder doesn't hold yet starts from the service's own list of that name
        ' in data/ beside the exe, where there is one (e.g. the business types).
        Dim strSeed As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", strName & ".xml")
        If File.Exists(strFile) Then
            dt.ReadXml(strFile)
        ElseIf File.Exists(strSeed) Then
            dt.ReadXml(strSeed)
        Else
            dt.Columns.Add("_Time")
        End If
        Tables(strName) = dt
        Return dt
    End Function

    Public Sub Save(dt As DataTable)
        Dim strFile As String = Path.Combine(Folder, dt.TableName & ".xml")
        dt.WriteXml(strFile & ".tmp", XmlWriteMode.WriteSchema)
        If File.Exists(strFile) Then File.Delete(strFile)
        File.Move(strFile & ".tmp", strFile)
    End Sub

    ' The stored text of a column, or Nothing where the row's table has never had the column.
    Public Function Stored(row As DataRow, strCol As String) As String
        If Not row.Table.Columns.Contains(strCol) OrElse row.IsNull(strCol) Then Return Nothing
        Return row(strCol).ToString()
    End Function

    Public Sub Put(row As DataRow, strCol As String, strValue As String)
        If Not row.Table.Columns.Contains(strCol) Then row.Table.Columns.Add(strCol)
        row(strCol) = strValue
    End Sub
End Module
