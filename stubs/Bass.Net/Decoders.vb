' Stand-in replacement for Un4seen's Bass.Net, written for this project: the decoders that turn a
' WAV (RIFF PCM, own reader), MP3 (NuGet NLayer) or OGG Vorbis (NuGet NVorbis) file or network
' stream into 16-bit interleaved samples, keeping the source's own rate and channel count.
Imports System.IO

Namespace Un4seen.Bass

    ''' <summary>A source of 16-bit interleaved samples (internal to the stand-in).</summary>
    Friend MustInherit Class Decoder
        Implements IDisposable
        Public Freq As Integer
        Public Chans As Integer
        ''' <summary>Length in sample frames, or -1 when unknown (network streams).</summary>
        Public Overridable ReadOnly Property LengthFrames As Long
            Get
                Return -1
            End Get
        End Property
        ''' <summary>Reads up to count samples (a multiple of Chans); returns the samples read, 0 at the end.</summary>
        Public MustOverride Function Read(buf As Short(), offset As Integer, count As Integer) As Integer
        Public Overridable Function Seek(frame As Long) As Boolean
            Return False
        End Function
        Public MustOverride Sub Dispose() Implements IDisposable.Dispose

        Private fbuf As Single() = New Single(-1) {}

        ''' <summary>
        ''' Fills buf from a source of floats (NLayer, NVorbis); when it runs dry, goOn may open what
        ''' follows on a network stream. Returns whole frames' worth of samples.
        ''' </summary>
        Protected Function ReadFloats(buf As Short(), offset As Integer, count As Integer,
                                      source As Func(Of Single(), Integer, Integer, Integer), goOn As Func(Of Boolean)) As Integer
            If fbuf.Length < count Then fbuf = New Single(count - 1) {}
            Dim got As Integer = 0, k As Integer
            Do While got < count
                k = source(fbuf, got, count - got)
                If k <= 0 AndAlso Not goOn() Then Exit Do
                If k > 0 Then got += k
            Loop
            got -= got Mod Chans
            For i As Integer = 0 To got - 1
                buf(offset + i) = Chan.Clip(fbuf(i) * 32767.0F)
            Next
            Return got
        End Function

        ''' <summary>Opens a file by its content (RIFF/WAVE, OggS, else MPEG audio); Nothing if it can't.</summary>
        Public Shared Function OpenFile(path As String) As Decoder
            Dim head(11) As Byte
            Try
                Using fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    If fs.Read(head, 0, 12) < 4 Then Return Nothing
                End Using
                Dim magic As String = Text.Encoding.ASCII.GetString(head, 0, 4)
                Dim d As Decoder
                If magic = "RIFF" AndAlso Text.Encoding.ASCII.GetString(head, 8, 4) = "WAVE" Then
                    d = New WavDecoder(path)
                ElseIf magic = "OggS" Then
                    d = New OggDecoder(New NVorbis.VorbisReader(path), path)
                ElseIf magic.StartsWith("ID3") OrElse (head(0) = &HFF AndAlso (head(1) And &HE0) = &HE0) _
                       OrElse IO.Path.GetExtension(path).ToLower Like ".mp[123]" Then
                    d = New Mp3Decoder(New NLayer.MpegFile(path))
                Else
                    Return Nothing
                End If
                If d.Freq <= 0 OrElse d.Chans <= 0 Then d.Dispose() : Return Nothing
                Return d
            Catch
                Return Nothing
            End Try
        End Function

        ''' <summary>Opens a network stream: Ogg when it starts with "OggS", MPEG audio otherwise.</summary>
        Public Shared Function OpenStream(s As IcyStream) As Decoder
            Dim d As Decoder
            If s.PeekMagic() = "OggS" Then
                d = New OggDecoder(New NVorbis.VorbisReader(s, False))
            Else
                d = New Mp3Decoder(New NLayer.MpegFile(s), s)
            End If
            If d.Freq <= 0 OrElse d.Chans <= 0 Then d.Dispose() : Return Nothing
            Return d
        End Function
    End Class

    ''' <summary>RIFF WAVE, PCM 8, 16 or 24 bits, any rate and channel count.</summary>
    Friend Class WavDecoder
        Inherits Decoder
        Private ReadOnly fs As FileStream
        Private ReadOnly bits As Integer, align As Integer
        Private ReadOnly dataStart As Long, frames As Long
        Private raw As Byte() = New Byte(-1) {}

        Public Sub New(path As String)
            fs = New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim r As New BinaryReader(fs)
            fs.Position = 12
            Dim fmtOk As Boolean = False
            Do While fs.Position + 8 <= fs.Length
                Dim id As String = Text.Encoding.ASCII.GetString(r.ReadBytes(4))
                Dim size As Long = r.ReadUInt32()
                Dim chunkStart As Long = fs.Position
                If id = "fmt " Then
                    Dim format As Integer = r.ReadUInt16()
                    Chans = r.ReadUInt16()
                    Freq = r.ReadInt32()
                    r.ReadInt32()
                    align = r.ReadUInt16()
                    bits = r.ReadUInt16()
                    ' 1 = PCM; &HFFFE = extensible, whose sub-format starts with the same code.
                    If format = &HFFFE AndAlso size >= 26 Then fs.Position = chunkStart + 24 : format = r.ReadUInt16()
                    fmtOk = (format = 1 AndAlso (bits = 8 OrElse bits = 16 OrElse bits = 24) AndAlso align = Chans * bits \ 8)
                ElseIf id = "data" Then
                    If Not fmtOk Then Exit Do
                    dataStart = chunkStart
                    frames = Math.Min(size, fs.Length - dataStart) \ align
                    fs.Position = dataStart
                    Return
                End If
                fs.Position = chunkStart + size + (size And 1)
            Loop
            fs.Dispose()
            Throw New InvalidDataException("WAV non pris en charge")
        End Sub

        Public Overrides ReadOnly Property LengthFrames As Long
            Get
                Return frames
            End Get
        End Property

        Public Overrides Function Read(buf As Short(), offset As Integer, count As Integer) As Integer
            Dim left As Long = frames - (fs.Position - dataStart) \ align
            Dim n As Integer = CInt(Math.Min(count \ Chans, left))
            If n <= 0 Then Return 0
            If raw.Length < n * align Then raw = New Byte(n * align - 1) {}
            Dim got As Integer = 0, k As Integer
            Do While got < n * align
                k = fs.Read(raw, got, n * align - got)
                If k <= 0 Then Exit Do
                got += k
            Loop
            Dim samples As Integer = (got \ align) * Chans
            For i As Integer = 0 To samples - 1
                Select Case bits
                    Case 8 : buf(offset + i) = CShort((raw(i) - 128) << 8)
                    Case 16 : buf(offset + i) = BitConverter.ToInt16(raw, i * 2)
                    Case Else : buf(offset + i) = BitConverter.ToInt16(raw, i * 3 + 1)
                End Select
            Next
            Return samples
        End Function

        Public Overrides Function Seek(frame As Long) As Boolean
            If frame < 0 OrElse frame > frames Then Return False
            fs.Position = dataStart + frame * align
            Return True
        End Function

        Public Overrides Sub Dispose()
            fs.Dispose()
        End Sub
    End Class

    ''' <summary>MPEG audio layers I, II and III through NLayer.</summary>
    Friend Class Mp3Decoder
        Inherits Decoder
        Private mp As NLayer.MpegFile
        Private ReadOnly net As IcyStream

        ''' <summary>A file, or a network stream (net) on which decoding starts again after something it can't parse.</summary>
        Public Sub New(file As NLayer.MpegFile, Optional netStream As IcyStream = Nothing)
            mp = file
            net = netStream
            Freq = mp.SampleRate
            Chans = mp.Channels
        End Sub

        Public Overrides ReadOnly Property LengthFrames As Long
            Get
                If Not mp.CanSeek Then Return -1
                Return mp.Length \ (4 * Chans)
            End Get
        End Property

        Public Overrides Function Read(buf As Short(), offset As Integer, count As Integer) As Integer
            Return ReadFloats(buf, offset, count, Function(b, o, c) mp.ReadSamples(b, o, c), AddressOf Resync)
        End Function

        Private Function Resync() As Boolean
            If net Is Nothing OrElse net.AtEnd Then Return False
            Try
                mp = New NLayer.MpegFile(net)
                Return mp.SampleRate = Freq AndAlso mp.Channels = Chans
            Catch
                Return False
            End Try
        End Function

        Public Overrides Function Seek(frame As Long) As Boolean
            If Not mp.CanSeek OrElse frame < 0 Then Return False
            mp.Position = frame * 4 * Chans
            Return True
        End Function

        Public Overrides Sub Dispose()
            mp.Dispose()
        End Sub
    End Class

    ''' <summary>Ogg Vorbis through NVorbis.</summary>
    Friend Class OggDecoder
        Inherits Decoder
        Private vr As NVorbis.VorbisReader
        Private ReadOnly path As String
        Private ReadOnly total As Long = -1

        ''' <summary>A file (seekable, when path is given) or a network stream (not seekable).</summary>
        Public Sub New(reader As NVorbis.VorbisReader, Optional filePath As String = Nothing)
            vr = reader
            path = filePath
            Freq = vr.SampleRate
            Chans = vr.Channels
            If path IsNot Nothing Then total = vr.TotalSamples
        End Sub

        Public Overrides ReadOnly Property LengthFrames As Long
            Get
                Return total
            End Get
        End Property

        Public Overrides Function Read(buf As Short(), offset As Integer, count As Integer) As Integer
            Return ReadFloats(buf, offset, count, Function(b, o, c) vr.ReadSamples(b, o, c), AddressOf NextChainedStream)
        End Function

        ''' <summary>A network stream goes on with the next chained stream (a new title) of the same format.</summary>
        Private Function NextChainedStream() As Boolean
            If path IsNot Nothing OrElse Not vr.FindNextStream() Then Return False
            vr.SwitchStreams(vr.Streams.Count - 1)
            Return vr.Channels = Chans AndAlso vr.SampleRate = Freq
        End Function

        ''' <summary>
        ''' NVorbis refuses to seek into some pages (its granule check fails); then the file is reopened,
        ''' sought a little earlier (1 s, 2 s, 4 s... back) and decoded forward to the exact frame.
        ''' </summary>
        Public Overrides Function Seek(frame As Long) As Boolean
            If path Is Nothing OrElse frame < 0 OrElse frame > total Then Return False
            Try
                vr.SamplePosition = frame
                Return True
            Catch
            End Try
            Dim back As Long = Freq
            Do
                Dim at As Long = Math.Max(0, frame - back)
                Try
                    vr.Dispose()
                    vr = New NVorbis.VorbisReader(path)
                    If at > 0 Then vr.SamplePosition = at
                    Dim skip As Long = (frame - at) * Chans
                    Dim tmp(8191) As Single
                    Do While skip > 0
                        Dim k As Integer = vr.ReadSamples(tmp, 0, CInt(Math.Min(skip, tmp.Length - tmp.Length Mod Chans)))
                        If k <= 0 Then Exit Do
                        skip -= k
                    Loop
                    Return True
                Catch
                    If at = 0 Then Return False
                    back *= 2
                End Try
            Loop
        End Function

        Public Overrides Sub Dispose()
            vr.Dispose()
        End Sub
    End Class

End Namespace
