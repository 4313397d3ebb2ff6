' Stand-in for RcExcel of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: a list view goes out to a CSV or .xlsx file the user picks, and a sheet (.xls,
' .xlsx or .csv) comes back in as a DataSet. MiniExcel writes .xlsx; ExcelDataReader reads.
Imports System.IO
Imports System.Text
Imports ExcelDataReader
Imports MiniExcelLibs

Namespace RiverControl
    Public Module RcExcel

        ''' <summary>Asks where to save; "" when the user cancels.</summary>
        Private Function fnAskFileName(strFileName As String, strExtension As String, strFilter As String) As String
            Using dlg As New SaveFileDialog
                dlg.Filter = strFilter
                dlg.DefaultExt = strExtension
                dlg.FileName = fnSafeFileName(strFileName) & "." & strExtension
                dlg.OverwritePrompt = True
                If dlg.ShowDialog() <> DialogResult.OK Then Return ""
                Return dlg.FileName
            End Using
        End Function

        Private Function fnSafeFileName(strFileName As String) As String
            Dim strName As String = If(strFileName, "")
            For Each ch As Char In Path.GetInvalidFileNameChars()
                strName = strName.Replace(ch, "_"c)
            Next
            Return strName
        End Function

        ''' <summary>The header texts and the cell texts of a list view, row by row.</summary>
        Private Function fnGetRows(lv As ListView, blnVisibleOnlyTF As Boolean) As List(Of String())
            Dim arrColumns As New List(Of Integer)
            For i As Integer = 0 To lv.Columns.Count - 1
                If Not blnVisibleOnlyTF OrElse lv.Columns(i).Width > 0 Then arrColumns.Add(i)
            Next
            Dim rows As New List(Of String())
            rows.Add(arrColumns.Select(Function(i) lv.Columns(i).Text).ToArray)
            For Each item As ListViewItem In lv.Items
                rows.Add(arrColumns.Select(Function(i) If(i < item.SubItems.Count, item.SubItems(i).Text, "")).ToArray)
            Next
            Return rows
        End Function

        Private Function fnCsvField(strText As String) As String
            If strText.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return strText
            Return """" & strText.Replace("""", """""") & """"
        End Function

        Private Function fnGetEncoding(intCodePage As Integer) As Encoding
            If intCodePage > 0 AndAlso intCodePage <> 65001 Then
                Try
                    Return Encoding.GetEncoding(intCodePage)
                Catch ex As Exception
                End Try
            End If
            Return New UTF8Encoding(True)
        End Function

        ''' <summary>
        ''' Writes the list's shown columns (header line first) as CSV in the code page given (UTF-8
        ''' with a byte-order mark when it is 0 or not at hand) to a file the user picks. True when
        ''' a file was written.
        ''' </summary>
        Public Function fnExcelOutput(lv As ListView, strFileName As String, Optional intCodePage As Integer = 0) As Boolean
            Dim strPath As String = fnAskFileName(strFileName, "csv", "CSV (*.csv)|*.csv|All files (*.*)|*.*")
            If strPath.Length = 0 Then Return False
            fnWriteCsv(lv, strPath, intCodePage)
            Return True
        End Function

        Private Sub fnWriteCsv(lv As ListView, strPath As String, intCodePage As Integer)
            Dim sb As New StringBuilder
            For Each arrRow As String() In fnGetRows(lv, True)
                sb.Append(String.Join(",", arrRow.Select(Function(s) fnCsvField(s)))).Append(ControlChars.CrLf)
            Next
            File.WriteAllText(strPath, sb.ToString, fnGetEncoding(intCodePage))
        End Sub

        ''' <summary>
        ''' Writes every column of the list to an .xlsx file the user picks: the header line when
        ''' blnHeaderTF, every cell as text when blnTextTF (else numbers as numbers), and opens the
        ''' file afterwards when blnOpenTF. True when a file was written.
        ''' </summary>
        Public Function fnExcelOutputNonCSV(lv As ListView, strFileName As String, Optional blnHeaderTF As Boolean = True, Optional blnTextTF As Boolean = False, Optional blnOpenTF As Boolean = False) As Boolean
            Dim strPath As String = fnAskFileName(strFileName, "xlsx", "Excel (*.xlsx)|*.xlsx|All files (*.*)|*.*")
            If strPath.Length = 0 Then Return False
            fnWriteXlsx(lv, strPath, blnHeaderTF, blnTextTF)
            If blnOpenTF Then
                Try
                    Process.Start(New ProcessStartInfo(strPath) With {.UseShellExecute = True})
                Catch ex As Exception
                End Try
            End If
            Return True
        End Function

        Private Sub fnWriteXlsx(lv As ListView, strPath As String, blnHeaderTF As Boolean, blnTextTF As Boolean)
            Dim rows As List(Of String()) = fnGetRows(lv, False)
            If Not blnHeaderTF Then rows.RemoveAt(0)
            Dim intColumns As Integer = lv.Columns.Count
            Dim sheet As New List(Of Dictionary(Of String, Object))
            For Each arrRow As String() In rows
                Dim dic As New Dictionary(Of String, Object)
                For i As Integer = 0 To intColumns - 1
                    Dim strCell As String = If(i < arrRow.Length, arrRow(i), "")
                    Dim decValue As Decimal
                    If Not blnTextTF AndAlso strCell.Length > 0 AndAlso Not (strCell.Length > 1 AndAlso strCell.StartsWith("0") AndAlso Not strCell.StartsWith("0.")) _
                        AndAlso Decimal.TryParse(strCell.Replace(",", ""), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, decValue) Then
                        dic("C" & i.ToString) = decValue
                    Else
                        dic("C" & i.ToString) = strCell
                    End If
                Next
                sheet.Add(dic)
            Next
            If File.Exists(strPath) Then File.Delete(strPath)
            MiniExcel.SaveAs(strPath, sheet, printHeader:=False)
        End Sub

        ''' <summary>
        ''' Reads every sheet of an .xls, .xlsx or .csv file into a DataSet, one table a sheet. With
        ''' blnHeaderTF the first row names the columns (blank names become "ColumnN", repeats get
        ''' a number); else the columns are Column0, Column1, ... and every row is data.
        ''' </summary>
        Public Function fnGetExcelDataSet(strFileName As String, Optional blnHeaderTF As Boolean = True) As DataSet
            Dim ds As New DataSet
            Using stream As FileStream = File.Open(strFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim reader As IExcelDataReader
                If Path.GetExtension(strFileName).Equals(".csv", StringComparison.OrdinalIgnoreCase) Then
                    reader = ExcelReaderFactory.CreateCsvReader(stream, New ExcelReaderConfiguration With {.FallbackEncoding = fnGuessCsvEncoding(strFileName)})
                Else
                    reader = ExcelReaderFactory.CreateReader(stream)
                End If
                Using reader
                    Do
                        Dim dt As New DataTable(If(reader.Name, "Sheet" & (ds.Tables.Count + 1).ToString))
                        Dim blnFirstTF As Boolean = True
                        While reader.Read()
                            Dim arrValues(reader.FieldCount - 1) As Object
                            For i As Integer = 0 To reader.FieldCount - 1
                                arrValues(i) = reader.GetValue(i)
                            Next
                            While dt.Columns.Count < arrValues.Length
                                dt.Columns.Add("Column" & dt.Columns.Count.ToString, GetType(Object))
                            End While
                            If blnFirstTF AndAlso blnHeaderTF Then
                                For i As Integer = 0 To arrValues.Length - 1
                                    Dim strName As String = If(arrValues(i) Is Nothing, "", arrValues(i).ToString.Trim)
                                    If strName.Length = 0 Then Continue For
                                    Dim strUnique As String = strName
                                    Dim n As Integer = 1
                                    While dt.Columns.Contains(strUnique) AndAlso dt.Columns.IndexOf(strUnique) <> i
                                        strUnique = strName & "_" & n.ToString
                                        n += 1
                                    End While
                                    dt.Columns(i).ColumnName = strUnique
                                Next
                            Else
                                dt.Rows.Add(arrValues.Select(Function(v) If(v, DBNull.Value)).ToArray)
                            End If
                            blnFirstTF = False
                        End While
                        ds.Tables.Add(dt)
                    Loop While reader.NextResult()
                End Using
            End Using
            Return ds
        End Function

        ''' <summary>UTF-8 when the file's bytes are valid UTF-8, else the Korean ANSI code page where it is at hand.</summary>
        Private Function fnGuessCsvEncoding(strFileName As String) As Encoding
            Dim bytData As Byte() = File.ReadAllBytes(strFileName)
            Try
                Dim utf8 As New UTF8Encoding(False, True)
                utf8.GetString(bytData)
                Return New UTF8Encoding(False)
            Catch ex As DecoderFallbackException
            End Try
            Return fnGetEncoding(949)
        End Function

    End Module
End Namespace
