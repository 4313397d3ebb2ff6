' Stand-in for Windows Media Player's automation library (WMPLib), written from its callers in
' src/ (chimes, kiosk voice prompts, call recordings). A plain player: controls.play() plays a
' WAV file through System.Media.SoundPlayer and playState reads wmppsPlaying until the sound's
' length has passed or controls.stop() is called. Other formats can't be played here and leave
' the player stopped; settings.volume is kept but SoundPlayer plays at the system volume.

Imports System.IO
Imports System.Media

Namespace Global.WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Class WindowsMediaPlayer

        Private ReadOnly lock As New Object
        Private sound As SoundPlayer
        Private playingUntil As Date = Date.MinValue
        Private _url As String = ""
        Private _state As WMPPlayState = WMPPlayState.wmppsUndefined

        Public ReadOnly Property controls As WMPControls
        Public ReadOnly Property settings As New WMPSettings

        Public Sub New()
            controls = New WMPControls(Me)
        End Sub

        ''' <summary>The file to play; setting it stops what is playing.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                StopPlaying()
                _url = If(value, "")
            End Set
        End Property

        Public ReadOnly Property playState As WMPPlayState
            Get
                SyncLock lock
                    If _state = WMPPlayState.wmppsPlaying AndAlso Date.UtcNow >= playingUntil Then _state = WMPPlayState.wmppsStopped
                    Return _state
                End SyncLock
            End Get
        End Property

        Friend Sub Play()
            StopPlaying()
            Dim length As TimeSpan = WavLength(_url)
            If length <= TimeSpan.Zero Then Return
            Try
                Dim player As New SoundPlayer(_url)
                player.Play()
                SyncLock lock
                    sound = player
                    playingUntil = Date.UtcNow.Add(length)
                    _state = WMPPlayState.wmppsPlaying
                End SyncLock
            Catch ex As Exception
                ' No sound device or a file SoundPlayer can't read: nothing plays.
            End Try
        End Sub

        ''' <summary>Closes the file: what plays stops and its sound is released.</summary>
        Public Sub close()
            StopPlaying()
        End Sub

        Friend Sub StopPlaying()
            SyncLock lock
                If sound IsNot Nothing Then
                    Try
                        sound.Stop()
                    Catch ex As Exception
                    End Try
                    sound.Dispose()
                    sound = Nothing
                End If
                If _state <> WMPPlayState.wmppsUndefined Then _state = WMPPlayState.wmppsStopped
            End SyncLock
        End Sub

        ''' <summary>The playing time of a PCM WAV file (data size / bytes per second); zero for anything else.</summary>
        Private Shared Function WavLength(path As String) As TimeSpan
            Try
                If String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then Return TimeSpan.Zero
                Using reader As New BinaryReader(File.OpenRead(path))
                    If New String(reader.ReadChars(4)) <> "RIFF" Then Return TimeSpan.Zero
                    reader.ReadInt32()
                    If New String(reader.ReadChars(4)) <> "WAVE" Then Return TimeSpan.Zero
                    Dim bytesPerSecond As Integer = 0
                    While reader.BaseStream.Position + 8 <= reader.BaseStream.Length
                        Dim chunk As New String(reader.ReadChars(4))
                        Dim size As Integer = reader.ReadInt32()
                        If chunk = "fmt " Then
                            Dim fmt As Byte() = reader.ReadBytes(size)
                            bytesPerSecond = BitConverter.ToInt32(fmt, 8)
                        ElseIf chunk = "data" Then
                            If bytesPerSecond <= 0 Then Return TimeSpan.Zero
                            Return TimeSpan.FromSeconds(size / bytesPerSecond)
                        Else
                            reader.BaseStream.Seek(size + (size And 1), SeekOrigin.Current)
                        End If
                    End While
                End Using
            Catch ex As Exception
            End Try
            Return TimeSpan.Zero
        End Function

    End Class

    Public Class WindowsMediaPlayerClass
        Inherits WindowsMediaPlayer
    End Class

    Public Class WMPControls
        Private ReadOnly player As WindowsMediaPlayer

        Friend Sub New(player As WindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            player.Play()
        End Sub

        Public Sub [stop]()
            player.StopPlaying()
        End Sub
    End Class

    Public Class WMPSettings
        ''' <summary>0 to 100.</summary>
        Public Property volume As Integer = 100
    End Class

End Namespace
