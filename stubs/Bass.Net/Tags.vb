' Stand-in replacement for Un4seen's Bass.Net (tags part), written for this project: tags of files
' through TagLibSharp, and of HTTP/ICY streams from their headers and ICY StreamTitle.
Namespace Un4seen.Bass.AddOn.Tags

    ''' <summary>Tags; what is not known stays "" (duration 0).</summary>
    Public Class TAG_INFO
        Public title As String = ""
        Public artist As String = ""
        Public album As String = ""
        Public genre As String = ""
        Public year As String = ""
        ''' <summary>Seconds.</summary>
        Public duration As Double
    End Class

    Public NotInheritable Class BassTags
        ''' <summary>Fills tags from the file the channel was opened from; the duration is the channel's.</summary>
        Public Shared Function BASS_TAG_GetFromFile(handle As Integer, tags As TAG_INFO) As Boolean
            If tags Is Nothing Then Return False
            Dim path As String, seconds As Double = -1
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse c.FilePath Is Nothing Then Return False
                If TypeOf c Is UrlChan Then Return FromIcy(DirectCast(c, UrlChan), tags)
                path = c.FilePath
                If c.LengthFrames >= 0 Then seconds = c.LengthFrames / CDbl(c.Freq)
            End SyncLock
            FromFile(path, tags)
            If seconds >= 0 Then tags.duration = seconds
            Return True
        End Function

        ''' <summary>Tags of a file; Nothing when TagLib can't read it.</summary>
        Public Shared Function BASS_TAG_GetFromFile(file As String) As TAG_INFO
            Dim t As New TAG_INFO
            Return If(FromFile(file, t), t, Nothing)
        End Function

        ''' <summary>
        ''' Tags of an HTTP/ICY stream: StreamTitle "Artiste - Titre" gives artist and title (else the whole
        ''' text is the title, or icy-name when there is no StreamTitle); album is icy-name, genre icy-genre.
        ''' </summary>
        Public Shared Function BASS_TAG_GetFromURL(handle As Integer, tags As TAG_INFO) As Boolean
            If tags Is Nothing Then Return False
            SyncLock Engine.Sync
                Dim u = TryCast(Engine.Get(handle), UrlChan)
                If u Is Nothing Then Return False
                Return FromIcy(u, tags)
            End SyncLock
        End Function

        Private Shared Function FromIcy(u As UrlChan, tags As TAG_INFO) As Boolean
            Dim h = u.Headers
            Dim name As String = If(h.ContainsKey("icy-name"), h("icy-name"), "")
            tags.album = name
            tags.genre = If(h.ContainsKey("icy-genre"), h("icy-genre"), "")
            Dim st As String = If(u.Icy IsNot Nothing, u.Icy.StreamTitle, "")
            Dim i As Integer = st.IndexOf(" - ")
            If i > 0 Then
                tags.artist = st.Substring(0, i).Trim()
                tags.title = st.Substring(i + 3).Trim()
            Else
                tags.title = If(st <> "", st, name)
            End If
            Return True
        End Function

        Private Shared Function FromFile(path As String, tags As TAG_INFO) As Boolean
            Try
                Using f = TagLib.File.Create(path)
                    Dim t = f.Tag
                    tags.title = If(t.Title, "")
                    tags.artist = If(t.JoinedPerformers, "")
                    tags.album = If(t.Album, "")
                    tags.genre = If(t.JoinedGenres, "")
                    tags.year = If(t.Year > 0, t.Year.ToString(), "")
                    If f.Properties IsNot Nothing Then tags.duration = f.Properties.Duration.TotalSeconds
                End Using
                Return True
            Catch
                Return False
            End Try
        End Function
    End Class

End Namespace
