' Stand-in replacement for Un4seen's Bass.Net, written for this project from how the program calls
' it (only the members the program uses). The decoding, mixing, levels, positions and tags are
' real; the sound devices are stand-ins: the output device renders nothing (what it is given is
' measured, handed to the taps, then discarded) and the input device records silence.
Namespace Un4seen.Bass

    <Flags>
    Public Enum BASSFlag
        BASS_DEFAULT = 0
        BASS_MIXER_POSEX = &H2000
        BASS_MUSIC_PRESCAN = &H20000
        BASS_STREAM_AUTOFREE = &H40000
        BASS_STREAM_DECODE = &H200000
        BASS_MIXER_DOWNMIX = &H400000
    End Enum

    Public Enum BASSActive
        BASS_ACTIVE_STOPPED = 0
        BASS_ACTIVE_PLAYING = 1
        BASS_ACTIVE_STALLED = 2
        BASS_ACTIVE_PAUSED = 3
    End Enum

    Public Enum BASSAttribute
        BASS_ATTRIB_VOL = 2
    End Enum

    Public Enum BASSConfig
        BASS_CONFIG_BUFFER = 0
        BASS_CONFIG_UPDATEPERIOD = 1
    End Enum

    <Flags>
    Public Enum BASSInit
        BASS_DEVICE_DEFAULT = 0
        BASS_DEVICE_LATENCY = &H100
    End Enum

    ''' <summary>Stream procedure (the stand-in has no user procedures: pass Nothing).</summary>
    Public Delegate Function STREAMPROC(handle As Integer, buffer As IntPtr, length As Integer, user As IntPtr) As Integer
    ''' <summary>Download procedure (the stand-in has no user procedures: pass Nothing).</summary>
    Public Delegate Sub DOWNLOADPROC(buffer As IntPtr, length As Integer, user As IntPtr)
    ''' <summary>Recording procedure (the stand-in has no user procedures: pass Nothing).</summary>
    Public Delegate Function RECORDPROC(handle As Integer, buffer As IntPtr, length As Integer, user As IntPtr) As Boolean

    ''' <summary>What BASS_GetInfo tells of the output device (milliseconds).</summary>
    Public Class BASS_INFO
        Public minbuf As Integer
        Public latency As Integer
    End Class

    Public Class BASS_DEVICEINFO
        Public name As String = ""
        Public driver As String = ""
    End Class

    ''' <summary>Registration: the stand-in has nothing to unlock and keeps nothing.</summary>
    Public NotInheritable Class BassNet
        Public Shared Sub Registration(eMail As String, registrationKey As String)
        End Sub
    End Class

    Public NotInheritable Class Utils
        ''' <summary>
        ''' Formats seconds: "HHMMSS" gives hh:mm:ss, "MMSSF" mm:ss.f, "HHMMSSFF" hh:mm:ss.ff (hundredths);
        ''' the first field holds the whole count (e.g. 75 minutes in MMSSF), fractions are cut, not rounded.
        ''' </summary>
        Public Shared Function FixTimespan(seconds As Double, format As String) As String
            If Double.IsNaN(seconds) OrElse seconds < 0 Then seconds = 0
            If seconds > Integer.MaxValue Then seconds = Integer.MaxValue
            Dim hundredths As Long = CLng(Math.Floor(seconds * 100 + 0.000001))
            Dim s As Long = hundredths \ 100
            Select Case If(format, "").ToUpperInvariant()
                Case "MMSSF"
                    Return String.Format("{0:00}:{1:00}.{2}", s \ 60, s Mod 60, (hundredths Mod 100) \ 10)
                Case "HHMMSSFF"
                    Return String.Format("{0:00}:{1:00}:{2:00}.{3:00}", s \ 3600, (s \ 60) Mod 60, s Mod 60, hundredths Mod 100)
                Case Else
                    Return String.Format("{0:00}:{1:00}:{2:00}", s \ 3600, (s \ 60) Mod 60, s Mod 60)
            End Select
        End Function

        ''' <summary>Level to dB relative to maxLevel; levels below 1 count as 1 (about -90.3 dB for 32768).</summary>
        Public Shared Function LevelToDB(level As Integer, maxLevel As Integer) As Double
            Return 20 * Math.Log10(Math.Max(level, 1) / CDbl(maxLevel))
        End Function

        Public Shared Function LowWord32(dWord As Integer) As Integer
            Return dWord And &HFFFF
        End Function

        Public Shared Function HighWord32(dWord As Integer) As Integer
            Return (dWord >> 16) And &HFFFF
        End Function

        ''' <summary>Extensions the stand-in decodes itself (no plugin is needed for them).</summary>
        Friend Shared ReadOnly Extensions As String() = {"mp1", "mp2", "mp3", "ogg", "wav"}

        ''' <summary>
        ''' "Name|;*.mp1;*.mp2;*.mp3;*.ogg;*.wav": every pattern comes after a ";" (the caller removes the
        ''' first one), which gives the dialog filter "Name|*.mp1;*.mp2;*.mp3;*.ogg;*.wav". The stand-in
        ''' loads no plugins, so plugins adds nothing.
        ''' </summary>
        Public Shared Function BASSAddOnGetPluginFileFilter(plugins As Dictionary(Of Integer, String), allFormatName As String) As String
            Return allFormatName & "|" & String.Concat(Extensions.Select(Function(e) ";*." & e))
        End Function
    End Class

    ''' <summary>
    ''' Internal use (for the broadcasting classes of this stand-in): a hook on what a channel plays.
    ''' A tap receives, on the engine's thread, the interleaved 16-bit samples the channel outputs after
    ''' its DSPs and its volume, and the count of valid samples.
    ''' </summary>
    Public NotInheritable Class StubEngine
        ''' <summary>Returns a tap id, or 0 when the handle is not a channel.</summary>
        Public Shared Function AddTap(handle As Integer, tap As Action(Of Short(), Integer)) As Integer
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse tap Is Nothing Then Return 0
                Return Engine.AddTap(c, tap)
            End SyncLock
        End Function

        Public Shared Sub RemoveTap(id As Integer)
            SyncLock Engine.Sync
                Engine.RemoveTap(id)
            End SyncLock
        End Sub

        ''' <summary>The channel's sample rate and channel count; False when the handle is not a channel.</summary>
        Public Shared Function GetFormat(handle As Integer, ByRef freq As Integer, ByRef chans As Integer) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing Then Return False
                freq = c.Freq
                chans = c.Chans
                Return True
            End SyncLock
        End Function
    End Class

    Public NotInheritable Class Bass
        Private Const OutputName As String = "Sortie audio virtuelle (aucun son)"
        Private Const InputName As String = "Entrée audio virtuelle (silence)"

#Region "Device"
        ''' <summary>Device -1 (default), 0 (no sound) or 1 (the stand-in output); any other number fails.</summary>
        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As BASSInit, win As IntPtr) As Boolean
            Return device >= -1 AndAlso device <= 1
        End Function

        ''' <summary>Frees every channel.</summary>
        Public Shared Function BASS_Free() As Boolean
            SyncLock Engine.Sync
                Engine.FreeAll()
            End SyncLock
            Return True
        End Function

        ''' <summary>The stand-in device's buffer: the engine renders 20 ms blocks every update period.</summary>
        Public Shared Function BASS_GetInfo() As BASS_INFO
            Return New BASS_INFO With {.minbuf = 20, .latency = Engine.UpdatePeriod}
        End Function

        Public Shared Function BASS_SetConfig(opt As BASSConfig, newValue As Integer) As Boolean
            If opt = BASSConfig.BASS_CONFIG_UPDATEPERIOD AndAlso newValue > 0 Then Engine.UpdatePeriod = Math.Max(5, Math.Min(100, newValue))
            Return True
        End Function

        ''' <summary>Device 0 "Aucun son" and device 1, the stand-in output.</summary>
        Public Shared Function BASS_GetDeviceInfos() As BASS_DEVICEINFO()
            Return {New BASS_DEVICEINFO With {.name = "Aucun son"}, New BASS_DEVICEINFO With {.name = OutputName}}
        End Function

        Public Shared Function BASS_RecordGetDeviceInfos() As BASS_DEVICEINFO()
            Return {New BASS_DEVICEINFO With {.name = InputName}}
        End Function

        Public Shared Function BASS_RecordInit(device As Integer) As Boolean
            Return device = -1 OrElse device = 0
        End Function

        Public Shared Function BASS_RecordFree() As Boolean
            SyncLock Engine.Sync
                Engine.FreeAll(onlyRecord:=True)
            End SyncLock
            Return True
        End Function

        ''' <summary>A recording channel of the stand-in input: silence, produced as it is read.</summary>
        Public Shared Function BASS_RecordStart(freq As Integer, chans As Integer, flags As BASSFlag, proc As RECORDPROC, user As IntPtr) As Integer
            If freq <= 0 OrElse chans <= 0 Then Return 0
            Return Engine.Add(New RecordChan(freq, chans))
        End Function

        ''' <summary>The stand-in has its formats built in: no plugin is loaded.</summary>
        Public Shared Function BASS_PluginLoadDirectory(dir As String) As Dictionary(Of Integer, String)
            Return New Dictionary(Of Integer, String)
        End Function
#End Region

#Region "Streams"
        ''' <summary>Opens a WAV, MP3 or OGG file (offset and length are not used); 0 if it can't.</summary>
        Public Shared Function BASS_StreamCreateFile(file As String, offset As Long, length As Long, flags As BASSFlag) As Integer
            If String.IsNullOrEmpty(file) Then Return 0
            Dim d As Decoder = Decoder.OpenFile(file)
            If d Is Nothing Then Return 0
            Return Engine.Add(New FileChan(d, file, flags))
        End Function

        ''' <summary>Opens an HTTP/ICY MP3 or Ogg stream read in real time; 0 if the connection or the decoding fails.</summary>
        Public Shared Function BASS_StreamCreateURL(url As String, offset As Integer, flags As BASSFlag, proc As DOWNLOADPROC, user As IntPtr) As Integer
            If String.IsNullOrEmpty(url) Then Return 0
            Dim u As UrlChan = UrlChan.Open(url, flags)
            If u Is Nothing Then Return 0
            Return Engine.Add(u)
        End Function

        ''' <summary>A stream with no data of its own (no procedure is supported).</summary>
        Public Shared Function BASS_StreamCreate(freq As Integer, chans As Integer, flags As BASSFlag, proc As STREAMPROC, user As IntPtr) As Integer
            If freq <= 0 OrElse chans <= 0 Then Return 0
            Return Engine.Add(New PushChan(freq, chans, flags))
        End Function

        Public Shared Function BASS_StreamFree(handle As Integer) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing Then Return False
                Engine.Free(c)
                Return True
            End SyncLock
        End Function
#End Region

#Region "Channels"
        ''' <summary>Plays a channel on the stand-in output (not for decode channels); a channel that reached its end starts again.</summary>
        Public Shared Function BASS_ChannelPlay(handle As Integer, restart As Boolean) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse c.IsDecode Then Return False
                If restart OrElse c.Ended OrElse (c.LengthFrames >= 0 AndAlso c.PosFrames >= c.LengthFrames) Then
                    If c.Seek(0) Then c.Ended = False
                End If
                Engine.Play(c)
                Return True
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelPause(handle As Integer) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse c.IsDecode OrElse c.State <> BASSActive.BASS_ACTIVE_PLAYING Then Return False
                Engine.StopChan(c, paused:=True)
                Return True
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelStop(handle As Integer) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing Then Return False
                Engine.StopChan(c)
                Return True
            End SyncLock
        End Function

        ''' <summary>PLAYING, PAUSED, STOPPED, or STALLED for a stream waiting for data; a decode channel plays until its data runs out.</summary>
        Public Shared Function BASS_ChannelIsActive(handle As Integer) As BASSActive
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing Then Return BASSActive.BASS_ACTIVE_STOPPED
                Return c.Status()
            End SyncLock
        End Function

        ''' <summary>Length in bytes of the decoded 16-bit data; -1 when unknown (network streams, mixers).</summary>
        Public Shared Function BASS_ChannelGetLength(handle As Integer) As Long
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse c.LengthFrames < 0 Then Return -1
                Return c.LengthFrames * c.BytesPerFrame
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelGetPosition(handle As Integer) As Long
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing Then Return -1
                Return c.PosFrames * c.BytesPerFrame
            End SyncLock
        End Function

        ''' <summary>Seeks to a byte position, rounded down to a whole frame; False outside 0..length.</summary>
        Public Shared Function BASS_ChannelSetPosition(handle As Integer, pos As Long) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse pos < 0 Then Return False
                Return c.Seek(pos \ c.BytesPerFrame)
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelBytes2Seconds(handle As Integer, pos As Long) As Double
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse pos < 0 Then Return -1
                Return pos / CDbl(c.Freq * c.BytesPerFrame)
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelSeconds2Bytes(handle As Integer, pos As Double) As Long
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse pos < 0 Then Return -1
                Return CLng(Math.Floor(pos * c.Freq + 0.000001)) * c.BytesPerFrame
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelSetAttribute(handle As Integer, attrib As BASSAttribute, value As Single) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse attrib <> BASSAttribute.BASS_ATTRIB_VOL Then Return False
                c.SetVolume(Math.Max(0, value))
                Return True
            End SyncLock
        End Function

        ''' <summary>Slides the volume over time ms of real time; a negative value fades out then stops the channel; time &lt;= 0 applies at once.</summary>
        Public Shared Function BASS_ChannelSlideAttribute(handle As Integer, attrib As BASSAttribute, value As Single, time As Integer) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse attrib <> BASSAttribute.BASS_ATTRIB_VOL Then Return False
                c.Slide(value, time)
                Return True
            End SyncLock
        End Function

        ''' <summary>
        ''' Peak levels 0..32768, left in the low word and right in the high word. A decode channel that no
        ''' mixer pulls is read for 20 ms (so each call walks forward); otherwise the level of the block the
        ''' channel last played. 0 when the channel is not playing or not a channel.
        ''' </summary>
        Public Shared Function BASS_ChannelGetLevel(handle As Integer) As Integer
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing Then Return 0
                If c.IsDecode AndAlso c.Owner Is Nothing Then
                    Dim frames As Integer = Math.Max(1, c.Freq \ 50)
                    Dim buf(frames * c.Chans - 1) As Short
                    If c.Render(buf, frames) = 0 Then Return 0
                ElseIf c.Status() <> BASSActive.BASS_ACTIVE_PLAYING Then
                    Return 0
                End If
                Return (Math.Min(c.PeakR, 32768) << 16) Or Math.Min(c.PeakL, 32768)
            End SyncLock
        End Function
#End Region

    End Class

End Namespace
