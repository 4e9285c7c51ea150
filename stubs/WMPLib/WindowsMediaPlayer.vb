' Stands in for WMPLib.WindowsMediaPlayer (Windows Media Player), which no package registry here
' serves. Audio output is a device, so it plays no sound: it keeps the play state, and reads the
' title and duration of the file with the TagLibSharp package, so the player panel shows real
' values. Written from the program's callers in src/ (Form1.vb, Form1.TaskRun.vb,
' Form1.PlayerAndWakeUp.vb).

Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum

    Public Class WindowsMediaPlayer

        Private _url As String = ""

        Public Sub New()
            controls = New WMPControls(Me)
        End Sub

        Public ReadOnly Property settings As New WMPSettings
        Public ReadOnly Property controls As WMPControls

        Private _playState As WMPPlayState = WMPPlayState.wmppsUndefined

        Public Property playState As WMPPlayState
            Get
                Return _playState
            End Get
            Friend Set(value As WMPPlayState)
                _playState = value
            End Set
        End Property

        ''' <summary>Setting a file opens it and starts playing, as the player does by default.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = If(value, "")
                If _url = "" Then
                    controls.currentItem = Nothing
                    playState = WMPPlayState.wmppsUndefined
                Else
                    controls.currentItem = WMPMedia.FromFile(_url)
                    playState = WMPPlayState.wmppsPlaying
                End If
            End Set
        End Property

    End Class

    Public Class WMPSettings
        Public Property volume As Integer = 50
    End Class

    Public Class WMPControls

        Private ReadOnly _player As WindowsMediaPlayer

        Friend Sub New(player As WindowsMediaPlayer)
            _player = player
        End Sub

        Private _currentItem As WMPMedia

        ''' <summary>The opened file; Nothing before URL is set.</summary>
        Public Property currentItem As WMPMedia
            Get
                Return _currentItem
            End Get
            Friend Set(value As WMPMedia)
                _currentItem = value
            End Set
        End Property

        Public Sub play()
            If currentItem IsNot Nothing Then _player.playState = WMPPlayState.wmppsPlaying
        End Sub

        Public Sub pause()
            If _player.playState = WMPPlayState.wmppsPlaying Then _player.playState = WMPPlayState.wmppsPaused
        End Sub

        Public Sub [stop]()
            If currentItem IsNot Nothing Then _player.playState = WMPPlayState.wmppsStopped
        End Sub

    End Class

    Public Class WMPMedia

        Private Sub New(nameValue As String, durationValue As Double)
            name = nameValue
            duration = durationValue
        End Sub

        Public ReadOnly Property name As String

        ''' <summary>Length in seconds; 0 when the file cannot be read.</summary>
        Public ReadOnly Property duration As Double

        ''' <summary>The duration as m:ss, or h:mm:ss from an hour on.</summary>
        Public ReadOnly Property durationString As String
            Get
                Dim length = TimeSpan.FromSeconds(Math.Round(duration, MidpointRounding.AwayFromZero))
                If length.TotalHours >= 1 Then
                    Return CInt(Math.Floor(length.TotalHours)) & ":" & length.ToString("mm\:ss")
                End If
                Return length.Minutes & ":" & length.ToString("ss")
            End Get
        End Property

        ''' <summary>Title from the file's tag, else the file name without extension.</summary>
        Friend Shared Function FromFile(path As String) As WMPMedia
            Dim title = IO.Path.GetFileNameWithoutExtension(path)
            Dim seconds As Double = 0
            Try
                Using file = TagLib.File.Create(path)
                    If Not String.IsNullOrWhiteSpace(file.Tag.Title) Then title = file.Tag.Title
                    seconds = file.Properties.Duration.TotalSeconds
                End Using
            Catch ex As Exception
                ' Not readable by TagLib (missing, unknown format, damaged): name from the path, no duration.
            End Try
            Return New WMPMedia(title, seconds)
        End Function

    End Class

End Namespace
