' Stand-in replacement for Un4seen's Bass.Net, written for this project: the software engine.
' Channels hold 16-bit interleaved data; a background thread plays the channels that are started
' on the output device in real time by the clock. The output device is a stand-in: what it is
' given is measured (levels, taps) and then discarded, nothing is rendered to a sound card.
Imports System.Threading

Namespace Un4seen.Bass

    ''' <summary>Registry of channels, the shared lock and the device thread (internal).</summary>
    Friend NotInheritable Class Engine
        Public Shared ReadOnly Sync As New Object
        Private Shared ReadOnly clock As Stopwatch = Stopwatch.StartNew()
        Private Shared ReadOnly all As New Dictionary(Of Integer, Chan)
        Private Shared ReadOnly onDevice As New List(Of Chan)
        Private Shared ReadOnly pending As New List(Of Action)
        Private Shared ReadOnly tapOwner As New Dictionary(Of Integer, Chan)
        Private Shared nextHandle As Integer = &H10000
        Private Shared nextTap As Integer = 1
        Private Shared worker As Thread
        ''' <summary>Milliseconds between two passes of the device thread (BASS_CONFIG_UPDATEPERIOD).</summary>
        Public Shared UpdatePeriod As Integer = 10

        Public Shared ReadOnly Property Now As Double
            Get
                Return clock.Elapsed.TotalSeconds
            End Get
        End Property

        ''' <summary>Registers a channel and returns its handle (never reused).</summary>
        Public Shared Function Add(c As Chan) As Integer
            SyncLock Sync
                nextHandle += 1
                c.Handle = nextHandle
                all(c.Handle) = c
                EnsureThread()
                Return c.Handle
            End SyncLock
        End Function

        Public Shared Function [Get](handle As Integer) As Chan
            Dim c As Chan = Nothing
            all.TryGetValue(handle, c)
            Return c
        End Function

        Public Shared Sub Free(c As Chan)
            If c.Freed Then Return
            c.Freed = True
            all.Remove(c.Handle)
            onDevice.Remove(c)
            If c.Owner IsNot Nothing Then c.Owner.RemoveSource(c)
            Dim m = TryCast(c, MixerChan)
            If m IsNot Nothing Then
                For Each s In m.Sources.ToArray
                    m.RemoveSource(s.Chan)
                    If s.AutoFree Then Free(s.Chan)
                Next
            End If
            For Each id In c.Taps.Keys : tapOwner.Remove(id) : Next
            c.Taps.Clear()
            Try
                c.Close()
            Catch
            End Try
        End Sub

        Public Shared Sub FreeAll(Optional onlyRecord As Boolean = False)
            For Each c In all.Values.ToArray
                If Not onlyRecord OrElse TypeOf c Is RecordChan Then Free(c)
            Next
        End Sub

        Public Shared Sub Play(c As Chan)
            c.State = BASSActive.BASS_ACTIVE_PLAYING
            If c.Owner Is Nothing AndAlso Not onDevice.Contains(c) Then
                c.ClockStart = Now
                c.ClockFrames = 0
                onDevice.Add(c)
            End If
        End Sub

        ''' <summary>Stops a channel: a played one leaves the device (and is freed with AUTOFREE), a decode one ends.</summary>
        Public Shared Sub StopChan(c As Chan, Optional paused As Boolean = False)
            If c.IsDecode Then
                c.Ended = True
                Return
            End If
            c.State = If(paused, BASSActive.BASS_ACTIVE_PAUSED, BASSActive.BASS_ACTIVE_STOPPED)
            Dim wasPlaying As Boolean = onDevice.Remove(c)
            If Not paused AndAlso wasPlaying AndAlso c.AutoFree Then Free(c)
        End Sub

        Public Shared Function AddTap(c As Chan, tap As Action(Of Short(), Integer)) As Integer
            nextTap += 1
            c.Taps(nextTap) = tap
            tapOwner(nextTap) = c
            Return nextTap
        End Function

        Public Shared Sub RemoveTap(id As Integer)
            Dim c As Chan = Nothing
            If tapOwner.TryGetValue(id, c) Then
                c.Taps.Remove(id)
                tapOwner.Remove(id)
            End If
        End Sub

        ''' <summary>Queues a call (meter notification, tap) to run on the device thread outside the lock.</summary>
        Public Shared Sub Post(a As Action)
            pending.Add(a)
        End Sub

        Private Shared Sub EnsureThread()
            If worker IsNot Nothing Then Return
            worker = New Thread(AddressOf Run) With {.IsBackground = True, .Name = "Bass stand-in device"}
            worker.Start()
        End Sub

        Private Shared Sub Run()
            Dim buf As Short() = New Short(-1) {}
            Do
                Dim work As Action()
                SyncLock Sync
                    Dim t As Double = Now
                    For Each c In onDevice.ToArray
                        Try
                            buf = RenderDue(c, t, buf)
                        Catch
                            StopChan(c)
                        End Try
                    Next
                    work = pending.ToArray()
                    pending.Clear()
                End SyncLock
                For Each a In work
                    Try
                        a()
                    Catch
                    End Try
                Next
                Thread.Sleep(UpdatePeriod)
            Loop
        End Sub

        ''' <summary>Renders what the clock says is due for a channel playing on the device, in blocks of 20 ms at most.</summary>
        Private Shared Function RenderDue(c As Chan, t As Double, buf As Short()) As Short()
            c.UpdateSlide()
            If c.Freed OrElse c.State <> BASSActive.BASS_ACTIVE_PLAYING Then onDevice.Remove(c) : Return buf
            Dim block As Integer = Math.Max(1, c.Freq \ 50)
            Dim due As Long = CLng(Math.Floor((t - c.ClockStart) * c.Freq)) - c.ClockFrames
            ' More than half a second late (the process was held up): skip ahead instead of catching up.
            If due > c.Freq \ 2 Then c.ClockFrames += due - block : due = block
            If buf.Length < block * c.Chans Then buf = New Short(block * c.Chans - 1) {}
            Do While due > 0 AndAlso Not c.Freed AndAlso c.State = BASSActive.BASS_ACTIVE_PLAYING
                Dim n As Integer = CInt(Math.Min(due, block))
                c.Render(buf, n)
                c.ClockFrames += n
                due -= n
                ' StopChan frees an AUTOFREE channel as it leaves the device.
                If c.Ended Then StopChan(c)
            Loop
            Return buf
        End Function
    End Class

    ''' <summary>A channel: a stream, a mixer or a recording (internal).</summary>
    Friend MustInherit Class Chan
        Public Handle As Integer
        Public Freq As Integer
        Public Chans As Integer
        Public Flags As BASSFlag
        ''' <summary>Play state of a channel that is not a decode channel.</summary>
        Public State As BASSActive = BASSActive.BASS_ACTIVE_STOPPED
        ''' <summary>Its data ran out, or a decode channel was stopped.</summary>
        Public Ended As Boolean
        Public Freed As Boolean
        Public Owner As MixerChan
        Public PosFrames As Long
        Public Volume As Single = 1
        Public FilePath As String
        Public ClockStart As Double
        Public ClockFrames As Long
        Public PeakL As Integer, PeakR As Integer
        Public ReadOnly Dsps As New List(Of Misc.DSP_Gain)
        Public ReadOnly Meters As New List(Of Misc.DSP_PeakLevelMeter)
        Public ReadOnly Taps As New Dictionary(Of Integer, Action(Of Short(), Integer))
        Private slideFrom As Single, slideTo As Single, slideStart As Double, slideSecs As Double, sliding As Boolean
        Private lastVol As Single = 1

        Public ReadOnly Property IsDecode As Boolean
            Get
                Return (Flags And BASSFlag.BASS_STREAM_DECODE) <> 0
            End Get
        End Property

        Public ReadOnly Property AutoFree As Boolean
            Get
                Return (Flags And BASSFlag.BASS_STREAM_AUTOFREE) <> 0
            End Get
        End Property

        Public ReadOnly Property BytesPerFrame As Integer
            Get
                Return Chans * 2
            End Get
        End Property

        ''' <summary>Reads raw frames into buf (Chans samples per frame); sets Ended when the data runs out.</summary>
        Protected MustOverride Function ReadData(buf As Short(), frames As Integer) As Integer

        Public Overridable ReadOnly Property LengthFrames As Long
            Get
                Return -1
            End Get
        End Property

        Public Overridable Function Seek(frame As Long) As Boolean
            Return False
        End Function

        ''' <summary>True while a stream waits for data.</summary>
        Public Overridable ReadOnly Property Starving As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overridable Sub Close()
        End Sub

        Public Function Status() As BASSActive
            UpdateSlide()
            If Freed Then Return BASSActive.BASS_ACTIVE_STOPPED
            If Not IsDecode AndAlso State <> BASSActive.BASS_ACTIVE_PLAYING Then Return State
            If Ended OrElse (LengthFrames >= 0 AndAlso PosFrames >= LengthFrames) Then Return BASSActive.BASS_ACTIVE_STOPPED
            If Starving Then Return BASSActive.BASS_ACTIVE_STALLED
            Return BASSActive.BASS_ACTIVE_PLAYING
        End Function

        ''' <summary>Sets the volume at once (no ramp); a negative value stops the channel.</summary>
        Public Sub SetVolume(v As Single)
            sliding = False
            Volume = Math.Max(v, 0)
            lastVol = Volume
            If v < 0 Then Engine.StopChan(Me)
        End Sub

        ''' <summary>Slides the volume over real time; a negative target fades to 0 then stops the channel.</summary>
        Public Sub Slide(target As Single, ms As Integer)
            If ms <= 0 Then SetVolume(target) : Return
            slideFrom = Volume
            slideTo = target
            slideStart = Engine.Now
            slideSecs = ms / 1000.0
            sliding = True
        End Sub

        Public Sub UpdateSlide()
            If Not sliding Then Return
            Dim t As Double = (Engine.Now - slideStart) / slideSecs
            If t >= 1 Then
                SetVolume(slideTo)
            Else
                Volume = CSng(slideFrom + (Math.Max(slideTo, 0) - slideFrom) * t)
            End If
        End Sub

        ''' <summary>
        ''' Reads frames and processes them as the channel plays them: its DSPs, its volume (ramped from the
        ''' previous block), then the peak levels, the meters and the taps see the result.
        ''' </summary>
        Public Function Render(buf As Short(), frames As Integer) As Integer
            UpdateSlide()
            If Freed OrElse Ended Then PeakL = 0 : PeakR = 0 : Return 0
            Dim n As Integer
            Try
                n = ReadData(buf, frames)
            Catch
                ' Data that can't be decoded ends this channel only (not the mixer that reads it).
                n = 0
                Ended = True
            End Try
            Dim cnt As Integer = n * Chans
            For Each d In Dsps
                d.Apply(buf, cnt)
            Next
            Dim v0 As Single = lastVol, v1 As Single = Volume
            If v0 <> 1 OrElse v1 <> 1 Then
                For i As Integer = 0 To n - 1
                    Dim v As Single = v0 + (v1 - v0) * (i + 1) / n
                    For k As Integer = i * Chans To i * Chans + Chans - 1
                        buf(k) = Clip(buf(k) * v)
                    Next
                Next
            End If
            lastVol = v1
            Dim pl As Integer = 0, pr As Integer = 0, a As Integer
            For i As Integer = 0 To cnt - 1
                a = Math.Abs(CInt(buf(i)))
                If Chans = 1 OrElse (i Mod Chans) = 0 Then
                    If a > pl Then pl = a
                ElseIf (i Mod Chans) = 1 Then
                    If a > pr Then pr = a
                End If
            Next
            If Chans = 1 Then pr = pl
            PeakL = pl : PeakR = pr
            For Each m In Meters
                m.Feed(pl, pr, n, Freq)
            Next
            If Taps.Count > 0 AndAlso cnt > 0 Then
                Dim copy(cnt - 1) As Short
                Array.Copy(buf, copy, cnt)
                For Each t In Taps.Values
                    Dim tap = t
                    Engine.Post(Sub() tap(copy, cnt))
                Next
            End If
            Return n
        End Function

        Public Shared Function Clip(v As Single) As Short
            If v > 32767 Then Return 32767
            If v < -32768 Then Return -32768
            Return CShort(Math.Round(v))
        End Function
    End Class

    ''' <summary>A file decoded by a Decoder.</summary>
    Friend Class FileChan
        Inherits Chan
        Private ReadOnly dec As Decoder
        Private ReadOnly len As Long

        Public Sub New(d As Decoder, path As String, fl As BASSFlag)
            dec = d
            Freq = d.Freq
            Chans = d.Chans
            Flags = fl
            FilePath = path
            len = d.LengthFrames
        End Sub

        Public Overrides ReadOnly Property LengthFrames As Long
            Get
                Return len
            End Get
        End Property

        Protected Overrides Function ReadData(buf As Short(), frames As Integer) As Integer
            Dim n As Integer = dec.Read(buf, 0, frames * Chans) \ Chans
            PosFrames += n
            If n < frames Then Ended = True
            Return n
        End Function

        Public Overrides Function Seek(frame As Long) As Boolean
            If frame < 0 OrElse (len >= 0 AndAlso frame > len) OrElse Not dec.Seek(frame) Then Return False
            PosFrames = frame
            Ended = False
            Return True
        End Function

        Public Overrides Sub Close()
            dec.Dispose()
        End Sub
    End Class

    ''' <summary>A stream created by BASS_StreamCreate with no procedure: it has no data of its own.</summary>
    Friend Class PushChan
        Inherits Chan
        Public Sub New(f As Integer, c As Integer, fl As BASSFlag)
            Freq = f : Chans = c : Flags = fl
        End Sub
        Protected Overrides Function ReadData(buf As Short(), frames As Integer) As Integer
            Return 0
        End Function
        Public Overrides ReadOnly Property Starving As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>The stand-in input device's channel: silence, for as long as it is read.</summary>
    Friend Class RecordChan
        Inherits Chan
        Public Sub New(f As Integer, c As Integer)
            Freq = f : Chans = c
            State = BASSActive.BASS_ACTIVE_PLAYING
        End Sub
        Protected Overrides Function ReadData(buf As Short(), frames As Integer) As Integer
            Array.Clear(buf, 0, frames * Chans)
            PosFrames += frames
            Return frames
        End Function
    End Class

    ''' <summary>A mixer: pulls its sources (converted to its rate and channels) and adds them up.</summary>
    Friend Class MixerChan
        Inherits Chan
        Public ReadOnly Sources As New List(Of MixSource)
        Private acc As Single() = New Single(-1) {}

        Public Sub New(f As Integer, c As Integer, fl As BASSFlag)
            Freq = f : Chans = c : Flags = fl
        End Sub

        Public Sub RemoveSource(c As Chan)
            Sources.RemoveAll(Function(s) s.Chan Is c)
            If c.Owner Is Me Then c.Owner = Nothing
        End Sub

        Protected Overrides Function ReadData(buf As Short(), frames As Integer) As Integer
            Dim cnt As Integer = frames * Chans
            If acc.Length < cnt Then acc = New Single(cnt - 1) {}
            Array.Clear(acc, 0, cnt)
            For Each s In Sources.ToArray
                s.MixInto(acc, frames, Me)
                ' A source whose data has run out (or that was stopped) leaves the mixer.
                If s.Chan.Freed OrElse s.Chan.Status() = BASSActive.BASS_ACTIVE_STOPPED Then
                    RemoveSource(s.Chan)
                    If s.AutoFree OrElse s.Chan.AutoFree Then Engine.Free(s.Chan)
                End If
            Next
            For i As Integer = 0 To cnt - 1
                buf(i) = Clip(acc(i))
            Next
            PosFrames += frames
            Return frames
        End Function
    End Class

    ''' <summary>A source plugged into a mixer, with the state of its rate conversion.</summary>
    Friend Class MixSource
        Public Chan As Chan
        Public AutoFree As Boolean
        Private tmp As Short() = New Short(-1) {}
        ' Rate conversion (linear): frames already read and converted to the mixer's channels.
        Private ahead As Single() = New Single(-1) {}
        Private aheadCount As Integer, aheadPos As Integer
        Private prev As Single(), cur As Single()
        Private frac As Double = 2
        Private [Step] As Double

        Public Sub MixInto(acc As Single(), frames As Integer, m As MixerChan)
            Dim mc As Integer = m.Chans, sc As Integer = Chan.Chans
            If Chan.Freq = m.Freq Then
                If tmp.Length < frames * sc Then tmp = New Short(frames * sc - 1) {}
                Dim n As Integer = Chan.Render(tmp, frames)
                Dim f(mc - 1) As Single
                For i As Integer = 0 To n - 1
                    Convert(tmp, i * sc, sc, f, 0, mc)
                    For c As Integer = 0 To mc - 1
                        acc(i * mc + c) += f(c)
                    Next
                Next
                Return
            End If
            If prev Is Nothing Then prev = New Single(mc - 1) {} : cur = New Single(mc - 1) {}
            [Step] = Chan.Freq / m.Freq
            For k As Integer = 0 To frames - 1
                Do While frac >= 1
                    If Not NextFrame(CInt(Math.Ceiling((frames - k) * [Step])) + 2, mc) Then Return
                    frac -= 1
                Loop
                For c As Integer = 0 To mc - 1
                    acc(k * mc + c) += CSng(prev(c) + (cur(c) - prev(c)) * frac)
                Next
                frac += [Step]
            Next
        End Sub

        Private Function NextFrame(want As Integer, mc As Integer) As Boolean
            If aheadPos >= aheadCount Then
                Dim sc As Integer = Chan.Chans
                If tmp.Length < want * sc Then tmp = New Short(want * sc - 1) {}
                aheadCount = Chan.Render(tmp, want)
                aheadPos = 0
                If aheadCount = 0 Then Return False
                If ahead.Length < aheadCount * mc Then ahead = New Single(aheadCount * mc - 1) {}
                For i As Integer = 0 To aheadCount - 1
                    Convert(tmp, i * sc, sc, ahead, i * mc, mc)
                Next
            End If
            Dim t = prev : prev = cur : cur = t
            Array.Copy(ahead, aheadPos * mc, cur, 0, mc)
            aheadPos += 1
            Return True
        End Function

        ''' <summary>One frame from sc to mc channels: mono is spread, many to mono averaged, otherwise channel by channel.</summary>
        Private Shared Sub Convert(src As Short(), si As Integer, sc As Integer, dst As Single(), di As Integer, mc As Integer)
            If sc = mc Then
                For c As Integer = 0 To mc - 1 : dst(di + c) = src(si + c) : Next
            ElseIf mc = 1 Then
                Dim s As Single = 0
                For c As Integer = 0 To sc - 1 : s += src(si + c) : Next
                dst(di) = s / sc
            Else
                For c As Integer = 0 To mc - 1 : dst(di + c) = src(si + (c Mod sc)) : Next
            End If
        End Sub
    End Class

End Namespace
