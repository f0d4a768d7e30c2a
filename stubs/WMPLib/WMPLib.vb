' Stand-in for Windows Media Player (WMPLib), which can't be had off Windows: it keeps the
' player's state (playlist, current item, play state, volume) and makes no sound; each play,
' pause and stop is written to standard error with the file it concerns.
Public Enum WMPPlayState
    wmppsUndefined = 0
    wmppsStopped = 1
    wmppsPaused = 2
    wmppsPlaying = 3
End Enum

Public Class IWMPMedia
    Public sourceURL As String

    Public ReadOnly Property name As String
        Get
            Return IO.Path.GetFileNameWithoutExtension(sourceURL)
        End Get
    End Property
End Class

Public Class IWMPPlaylist
    Friend Ogeler As New List(Of IWMPMedia)

    Public Sub appendItem(ByVal media As IWMPMedia)
        Ogeler.Add(media)
    End Sub

    Public ReadOnly Property count As Integer
        Get
            Return Ogeler.Count
        End Get
    End Property
End Class

Public Class IWMPSettings
    Public volume As Integer = 50
    Friend Modlar As New Dictionary(Of String, Boolean)

    Public Sub setMode(ByVal mode As String, ByVal value As Boolean)
        Modlar(mode) = value
    End Sub
End Class

Public Class IWMPControls
    Private ReadOnly Oynatici As WindowsMediaPlayer

    Friend Sub New(ByVal oynatici As WindowsMediaPlayer)
        Me.Oynatici = oynatici
    End Sub

    Public Sub play()
        If Oynatici.currentMedia Is Nothing Then Return
        Oynatici.Durum(WMPPlayState.wmppsPlaying, "play")
    End Sub

    Public Sub pause()
        Oynatici.Durum(WMPPlayState.wmppsPaused, "pause")
    End Sub

    Public Sub [stop]()
        Oynatici.Durum(WMPPlayState.wmppsStopped, "stop")
    End Sub

    Public Sub [next]()
        Oynatici.Adim(1)
    End Sub

    Public Sub previous()
        Oynatici.Adim(-1)
    End Sub
End Class

Public Class WindowsMediaPlayer
    Public ReadOnly controls As IWMPControls
    Public ReadOnly settings As New IWMPSettings
    Private Liste As New IWMPPlaylist
    Private Sira As Integer
    Private Durumu As WMPPlayState = WMPPlayState.wmppsStopped

    Public Sub New()
        controls = New IWMPControls(Me)
    End Sub

    Public Property URL As String
        Get
            If currentMedia Is Nothing Then Return ""
            Return currentMedia.sourceURL
        End Get
        Set(ByVal value As String)
            ' Only replaces the playlist; the real player, with its default autoStart, also starts
            ' playing the new URL, while here playState keeps its old value.
            Dim yeni As New IWMPPlaylist
            yeni.appendItem(newMedia(value))
            currentPlaylist = yeni
        End Set
    End Property

    Public Property currentPlaylist As IWMPPlaylist
        Get
            Return Liste
        End Get
        Set(ByVal value As IWMPPlaylist)
            Liste = value
            Sira = 0
        End Set
    End Property

    Public ReadOnly Property currentMedia As IWMPMedia
        Get
            If Liste.count = 0 Then Return Nothing
            Return Liste.Ogeler(Sira)
        End Get
    End Property

    Public ReadOnly Property playState As WMPPlayState
        Get
            Return Durumu
        End Get
    End Property

    Public Function newPlaylist(ByVal name As String, ByVal url As String) As IWMPPlaylist
        ' Both arguments are ignored and an empty playlist is returned; the real newPlaylist names
        ' the playlist and loads it from url when one is given.
        Return New IWMPPlaylist
    End Function

    Public Function newMedia(ByVal url As String) As IWMPMedia
        Return New IWMPMedia With {.sourceURL = url}
    End Function

    Friend Sub Durum(ByVal yeni As WMPPlayState, ByVal islem As String)
        Durumu = yeni
        Console.Error.WriteLine("WMPLib " & islem & ": " & URL)
    End Sub

    Friend Sub Adim(ByVal fark As Integer)
        If Liste.count = 0 Then Return
        Sira = (Sira + fark + Liste.count) Mod Liste.count
        If Durumu = WMPPlayState.wmppsPlaying Then Durum(Durumu, "play")
    End Sub
End Class
