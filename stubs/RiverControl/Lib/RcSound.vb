' Stand-in for RcSound of the maker's RiverControl library (not served anywhere), written from its
' caller in src/ (FUNC_COMMON.fnPlayNotifyAlarm): plays a sound file. WAV goes through
' System.Media; other formats go to a command-line player found on the PATH (mpg123, ffplay,
' paplay), and the system sound plays when there is none.
Imports System.IO
Imports System.Media

Namespace RiverControl
    Public Class RcSound

        Public Sub fnPlayEffect(strFile As String)
            If Path.GetExtension(strFile).Equals(".wav", StringComparison.OrdinalIgnoreCase) Then
                Using player As New SoundPlayer(strFile)
                    player.Play()
                End Using
                Exit Sub
            End If
            For Each player As String() In {New String() {"mpg123", "-q"}, New String() {"ffplay", "-nodisp -autoexit -loglevel quiet"}, New String() {"paplay", ""}}
                Dim strExe As String = fnFindOnPath(player(0))
                If strExe.Length > 0 Then
                    Dim psi As New ProcessStartInfo(strExe, (player(1) & " """ & strFile & """").Trim) With {.UseShellExecute = False, .CreateNoWindow = True}
                    Process.Start(psi)
                    Exit Sub
                End If
            Next
            If fnHasSoundDevice() Then SystemSounds.Exclamation.Play()
        End Sub

        ''' <summary>Whether a system sound can play: Mono's player never ends where Linux has no sound device.</summary>
        Public Shared Function fnHasSoundDevice() As Boolean
            Return Environment.OSVersion.Platform <> PlatformID.Unix OrElse Directory.Exists("/dev/snd")
        End Function

        Private Function fnFindOnPath(strName As String) As String
            For Each strDir As String In If(Environment.GetEnvironmentVariable("PATH"), "").Split(Path.PathSeparator)
                If strDir.Length = 0 Then Continue For
                Dim strPath As String = Path.Combine(strDir, strName)
                If File.Exists(strPath) Then Return strPath
            Next
            Return ""
        End Function

    End Class
End Namespace
