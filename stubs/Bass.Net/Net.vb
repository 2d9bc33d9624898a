' Stand-in replacement for Un4seen's Bass.Net, written for this project: HTTP/ICY streams
' (BASS_StreamCreateURL). The stream is read from the network in real time: a thread decodes
' (MP3 or Ogg Vorbis) into a buffer of a few seconds that the channel drains as it plays, so the
' server's pace and the player's pace meet through TCP. The HTTP/ICY headers and the ICY
' StreamTitle are kept for the tags.
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading

Namespace Un4seen.Bass

    ''' <summary>The body of an HTTP/ICY response with the ICY metadata blocks taken out.</summary>
    Friend Class IcyStream
        Inherits Stream
        Private ReadOnly src As Stream
        Private ReadOnly metaInt As Integer
        Private untilMeta As Integer
        Private peeked As Byte() = New Byte(-1) {}
        Private peekPos As Integer
        Private delivered As Long
        Public StreamTitle As String = ""
        ''' <summary>The connection gave its last byte.</summary>
        Public AtEnd As Boolean

        Public Sub New(s As Stream, metaInterval As Integer)
            src = s
            metaInt = metaInterval
            untilMeta = metaInterval
        End Sub

        ''' <summary>The first four bytes of the audio, left to be read again.</summary>
        Public Function PeekMagic() As String
            Dim b(3) As Byte, n As Integer = 0, k As Integer
            Do While n < 4
                k = Read(b, n, 4 - n)
                If k <= 0 Then Exit Do
                n += k
            Loop
            peeked = b.Take(n).ToArray()
            peekPos = 0
            delivered = 0
            Return Text.Encoding.ASCII.GetString(peeked)
        End Function

        Public Overrides Function Read(buffer() As Byte, offset As Integer, count As Integer) As Integer
            If peekPos < peeked.Length Then
                Dim n As Integer = Math.Min(count, peeked.Length - peekPos)
                Array.Copy(peeked, peekPos, buffer, offset, n)
                peekPos += n
                delivered += n
                Return n
            End If
            If metaInt > 0 Then
                If untilMeta = 0 Then ReadMeta() : untilMeta = metaInt
                count = Math.Min(count, untilMeta)
            End If
            Dim k As Integer = src.Read(buffer, offset, count)
            If k <= 0 AndAlso count > 0 Then AtEnd = True
            If metaInt > 0 AndAlso k > 0 Then untilMeta -= k
            If k > 0 Then delivered += k
            Return k
        End Function

        ''' <summary>A metadata block: one length byte (x16), then text such as StreamTitle='Artiste - Titre';</summary>
        Private Sub ReadMeta()
            Dim lenByte(0) As Byte
            If src.Read(lenByte, 0, 1) <= 0 Then Return
            Dim size As Integer = lenByte(0) * 16, got As Integer = 0, k As Integer
            If size = 0 Then Return
            Dim meta(size - 1) As Byte
            Do While got < size
                k = src.Read(meta, got, size - got)
                If k <= 0 Then Exit Do
                got += k
            Loop
            Dim txt As String = Text.Encoding.UTF8.GetString(meta, 0, got).TrimEnd(ChrW(0))
            Dim i As Integer = txt.IndexOf("StreamTitle='")
            If i >= 0 Then
                i += 13
                Dim j As Integer = txt.IndexOf("';", i)
                If j < 0 Then j = txt.LastIndexOf("'")
                If j >= i Then StreamTitle = txt.Substring(i, j - i)
            End If
        End Sub

        Public Overrides ReadOnly Property CanRead As Boolean = True
        Public Overrides ReadOnly Property CanSeek As Boolean = False
        Public Overrides ReadOnly Property CanWrite As Boolean = False
        Public Overrides ReadOnly Property Length As Long
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        ''' <summary>Bytes of audio read so far (NLayer asks for it even on a stream it can't seek).</summary>
        Public Overrides Property Position As Long
            Get
                ' The getter counts the audio bytes handed out so far even though CanSeek is
                ' False, whereas the .NET Stream contract lets a stream that cannot seek throw
                ' NotSupportedException from the Position getter as well as the setter; only the
                ' setter throws here.
                Return delivered
            End Get
            Set(value As Long)
                Throw New NotSupportedException()
            End Set
        End Property
        Public Overrides Sub Flush()
        End Sub
        Public Overrides Function Seek(offset As Long, origin As SeekOrigin) As Long
            Throw New NotSupportedException()
        End Function
        Public Overrides Sub SetLength(value As Long)
            Throw New NotSupportedException()
        End Sub
        Public Overrides Sub Write(buffer() As Byte, offset As Integer, count As Integer)
            Throw New NotSupportedException()
        End Sub
    End Class

    ''' <summary>A channel reading an HTTP (or ICY) audio stream in real time.</summary>
    Friend Class UrlChan
        Inherits Chan
        Public ReadOnly Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Icy As IcyStream
        Private client As TcpClient
        Private dec As Decoder
        Private ring As Short()
        Private rHead As Integer, rCount As Integer
        Private finished As Boolean, closed As Boolean
        Private ReadOnly ringLock As New Object

        ''' <summary>Connects, reads the headers, starts decoding and waits for about half a second of audio; Nothing on failure.</summary>
        Public Shared Function Open(url As String, fl As BASSFlag) As UrlChan
            Dim u As New UrlChan With {.Flags = fl, .FilePath = url}
            Try
                For redirects As Integer = 0 To 3
                    Dim location As String = u.Connect(url)
                    If location Is Nothing Then Exit For
                    url = New Uri(New Uri(url), location).ToString()
                Next
                If u.Icy Is Nothing Then u.Close() : Return Nothing
                u.dec = Decoder.OpenStream(u.Icy)
                If u.dec Is Nothing Then u.Close() : Return Nothing
                u.Freq = u.dec.Freq
                u.Chans = u.dec.Chans
                u.ring = New Short(u.Freq * u.Chans * 4 - 1) {}
                Dim th As New Thread(AddressOf u.Pump) With {.IsBackground = True, .Name = "Bass stand-in URL"}
                th.Start()
                Dim waitUntil As Double = Engine.Now + 5
                Do
                    SyncLock u.ringLock
                        If u.finished OrElse u.rCount >= u.Freq * u.Chans \ 2 Then Exit Do
                    End SyncLock
                    Thread.Sleep(10)
                Loop While Engine.Now < waitUntil
                SyncLock u.ringLock
                    If u.rCount = 0 AndAlso u.finished Then u.Close() : Return Nothing
                End SyncLock
                Return u
            Catch
                u.Close()
                Return Nothing
            End Try
        End Function

        ''' <summary>Sends the request and reads the headers; returns a redirect's location, else Nothing.</summary>
        Private Function Connect(url As String) As String
            If client IsNot Nothing Then client.Close() : client = Nothing
            Dim uri As New Uri(url)
            client = New TcpClient()
            If Not client.ConnectAsync(uri.Host, uri.Port).Wait(5000) Then Throw New IOException("délai dépassé")
            client.ReceiveTimeout = 10000
            Dim ns As NetworkStream = client.GetStream()
            Dim req As String = "GET " & uri.PathAndQuery & " HTTP/1.0" & vbCrLf &
                                "Host: " & uri.Authority & vbCrLf &
                                "User-Agent: MyRadiomatisme" & vbCrLf &
                                "Icy-MetaData: 1" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            Dim b As Byte() = Text.Encoding.ASCII.GetBytes(req)
            ns.Write(b, 0, b.Length)
            Dim status As String = ReadLine(ns)
            Dim parts As String() = status.Split(" "c)
            If parts.Length < 2 Then Throw New IOException("réponse invalide")
            Headers.Clear()
            Do
                Dim line As String = ReadLine(ns)
                If line = "" Then Exit Do
                Dim i As Integer = line.IndexOf(":"c)
                If i > 0 Then Headers(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
            Loop
            Dim code As String = parts(1)
            If code.StartsWith("30") AndAlso Headers.ContainsKey("Location") Then Return Headers("Location")
            If code <> "200" Then Throw New IOException("HTTP " & code)
            Dim metaInt As Integer = 0
            If Headers.ContainsKey("icy-metaint") Then Integer.TryParse(Headers("icy-metaint"), metaInt)
            Icy = New IcyStream(ns, metaInt)
            Return Nothing
        End Function

        Private Shared Function ReadLine(s As Stream) As String
            Dim sb As New Text.StringBuilder
            Do
                Dim c As Integer = s.ReadByte()
                If c < 0 Then
                    If sb.Length = 0 Then Throw New IOException("connexion fermée")
                    Exit Do
                End If
                If c = 10 Then Exit Do
                If c <> 13 Then sb.Append(ChrW(c))
            Loop
            Return sb.ToString()
        End Function

        ''' <summary>Decodes the network stream into the buffer, waiting while it is full.</summary>
        Private Sub Pump()
            Dim chunk(Math.Max(1, Freq \ 50) * Chans - 1) As Short
            Try
                Do
                    Dim n As Integer = dec.Read(chunk, 0, chunk.Length)
                    If n <= 0 Then Exit Do
                    Dim off As Integer = 0
                    Do While off < n
                        SyncLock ringLock
                            Do While rCount = ring.Length AndAlso Not closed
                                Monitor.Wait(ringLock, 100)
                            Loop
                            If closed Then Exit Try
                            Dim k As Integer = Math.Min(n - off, ring.Length - rCount)
                            For i As Integer = 0 To k - 1
                                ring((rHead + rCount + i) Mod ring.Length) = chunk(off + i)
                            Next
                            rCount += k
                            off += k
                        End SyncLock
                    Loop
                Loop
            Catch
            End Try
            SyncLock ringLock
                finished = True
            End SyncLock
        End Sub

        Protected Overrides Function ReadData(buf As Short(), frames As Integer) As Integer
            Dim n As Integer
            SyncLock ringLock
                n = Math.Min(frames * Chans, rCount)
                n -= n Mod Chans
                For i As Integer = 0 To n - 1
                    buf(i) = ring((rHead + i) Mod ring.Length)
                Next
                rHead = (rHead + n) Mod ring.Length
                rCount -= n
                If rCount = 0 AndAlso finished Then Ended = True
                Monitor.PulseAll(ringLock)
            End SyncLock
            PosFrames += n \ Chans
            Return n \ Chans
        End Function

        Public Overrides ReadOnly Property Starving As Boolean
            Get
                SyncLock ringLock
                    Return rCount = 0 AndAlso Not finished
                End SyncLock
            End Get
        End Property

        Public Overrides Sub Close()
            SyncLock ringLock
                closed = True
                Monitor.PulseAll(ringLock)
            End SyncLock
            If client IsNot Nothing Then client.Close()
        End Sub
    End Class

End Namespace
