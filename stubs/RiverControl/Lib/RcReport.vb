' Stand-in for RcReport of the maker's RiverControl library (not served anywhere), written from its
' caller in src/ (FUNC_COMMON.fnErrorReport). The maker's error-report service can't be had: each
' report is appended to a local log file instead (RiverControl/ErrorReport.log under the user's
' local application data) and written to the trace output.
Imports System.IO
Imports System.Text

Namespace RiverControl
    Public Module RcReport

        Private ReadOnly Property LogPath As String
            Get
                Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RiverControl", "ErrorReport.log")
            End Get
        End Property

        Public Sub fnErrorReport(blnTestTF As Boolean, strUser As String, strProgram As String, strVersion As String,
                                 strSender As String, strMessage As String, strStackTrace As String, strMemo As String)
            Dim sb As New StringBuilder
            sb.AppendLine(String.Format("[{0:yyyy-MM-dd HH:mm:ss}] {1} {2} {3}{4}", Now, strProgram, strVersion, strUser, If(blnTestTF, " (test)", "")))
            sb.AppendLine("  " & strSender & ": " & strMessage)
            If Not String.IsNullOrEmpty(strMemo) Then sb.AppendLine("  memo: " & strMemo)
            If Not String.IsNullOrEmpty(strStackTrace) Then sb.AppendLine(strStackTrace)
            Trace.WriteLine(sb.ToString)
            Try
                Directory.CreateDirectory(Path.GetDirectoryName(LogPath))
                File.AppendAllText(LogPath, sb.ToString, Encoding.UTF8)
            Catch ex As Exception
            End Try
        End Sub

    End Module
End Namespace
