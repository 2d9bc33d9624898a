' Reads a track's metadata through the BASS tags add-on and exposes it with fallbacks. The
' constructor picks or opens a channel and fills a TAG_INFO from a stream URL, from the channel,
' or from the file path. The properties return tag fields when present, or else derive values from
' the URL or from a "Artist - Title" file name. Close frees the channel and clears the shared
' state.
Imports Un4seen.Bass.AddOn

Public Class MRM_Tags
    Private Channel As Integer
    Private currentFile As String
    Private adresse As String
    Private tagInfo As Tags.TAG_INFO
    Private partiesNom() As String

    Public ReadOnly Property Artiste As String
        Get
            ' With no tag artist, a URL's last path segment is dropped, e.g. "host/a/b" gives
            ' "host/a", and a file gives its name up to the first hyphen.
            If Not IsNothing(tagInfo) AndAlso tagInfo.artist <> "" Then
                Return tagInfo.artist
            ElseIf currentFile.ToLower.StartsWith("http://") Then
                adresse = currentFile.Replace("http://", Nothing)
                If adresse.Contains("/") Then
                    Return adresse.Substring(0, adresse.LastIndexOf("/"))
                Else
                    Return adresse
                End If
            Else
                ' "Artist - Song.mp3" splits into "Artist " and " Song", giving "Artist"; a name
                ' without a hyphen is returned whole.
                partiesNom = IO.Path.GetFileNameWithoutExtension(currentFile).Split("-")
                Return partiesNom(0).Trim
            End If
        End Get
    End Property

    Public ReadOnly Property Titre As String
        Get
            If Not IsNothing(tagInfo) AndAlso tagInfo.title <> "" Then
                Return tagInfo.title
            ElseIf currentFile.ToLower.StartsWith("http://") Then
                Return "Flux Internet"
            Else
                partiesNom = IO.Path.GetFileNameWithoutExtension(currentFile).Split("-")
                ' "A - B - C" yields "B"; without a hyphen the title equals the artist fallback.
                If partiesNom.Length > 1 Then
                    Return partiesNom(1).Trim
                Else
                    Return partiesNom(0).Trim
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property Album As String
        Get
            ' The constructor always sets tagInfo, so these fallbacks are reached after Close has
            ' cleared it.
            If Not IsNothing(tagInfo) Then
                Return tagInfo.album
            Else
                Return "Inconnu"
            End If
        End Get
    End Property

    Public ReadOnly Property Genre As String
        Get
            If Not IsNothing(tagInfo) Then
                Return tagInfo.genre
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property Durée As Single
        Get
            If Not IsNothing(tagInfo) Then
                Return CSng(tagInfo.duration)
            Else
                ' Nothing converts to 0 for a Single.
                Return Nothing
            End If
        End Get
    End Property

    Public ReadOnly Property Année As String
        Get
            If Not IsNothing(tagInfo) Then
                Return tagInfo.year
            Else
                Return ""
            End If
        End Get
    End Property

    Public Sub New(ByVal Fichier As String, Optional ByVal Canal As Integer = 0)
        ' Canal 0 means no channel was supplied, so one is opened with AUTOFREE, freeing itself
        ' when playback ends.
        If Canal = 0 Then
            Channel = Frm_Main.Load_File(Fichier, Un4seen.Bass.BASSFlag.BASS_STREAM_AUTOFREE)
        Else
            Channel = Canal
        End If

        currentFile = Fichier
        tagInfo = New Tags.TAG_INFO
        If Fichier.ToLower.StartsWith("http://") Then
            ' Retries opening the stream if the first load returned 0.
            If Channel = 0 Then Channel = Frm_Main.Load_File(Fichier, Un4seen.Bass.BASSFlag.BASS_STREAM_AUTOFREE)

            Tags.BassTags.BASS_TAG_GetFromURL(Channel, tagInfo)

        ElseIf Not Channel = 0 Then
            Tags.BassTags.BASS_TAG_GetFromFile(Channel, tagInfo)
        Else
            ' Without a channel, tags are read straight from the path, replacing the empty
            ' TAG_INFO.
            tagInfo = Tags.BassTags.BASS_TAG_GetFromFile(Fichier)

        End If

    End Sub

    Public Sub Close(Optional ByVal freeChan As Boolean = True)
        ' Passing False leaves a caller-owned channel open while still resetting this object.
        If freeChan Then
            Un4seen.Bass.Bass.BASS_StreamFree(Channel)
        End If
        Channel = 0
        currentFile = Nothing
        tagInfo = Nothing
    End Sub

End Class
