' Stand-in replacement for Un4seen's Bass.Net (BASSmix part), written for this project: software
' mixers that pull their sources in real time when played on the stand-in output (which renders
' nothing), or when pulled by another mixer.
Namespace Un4seen.Bass.AddOn.Mix

    Public NotInheritable Class BassMix
        ''' <summary>A mixer stream; BASS_STREAM_DECODE makes it a source for another mixer. It never ends.</summary>
        Public Shared Function BASS_Mixer_StreamCreate(freq As Integer, chans As Integer, flags As BASSFlag) As Integer
            If freq <= 0 OrElse chans <= 0 Then Return 0
            Return Engine.Add(New MixerChan(freq, chans, flags))
        End Function

        ''' <summary>
        ''' Plugs a channel into a mixer. Its samples are converted to the mixer's rate (linear) and
        ''' channels (BASS_MIXER_DOWNMIX or not). With BASS_STREAM_AUTOFREE the channel is freed when it
        ''' ends or when the mixer is freed.
        ''' </summary>
        Public Shared Function BASS_Mixer_StreamAddChannel(handle As Integer, channel As Integer, flags As BASSFlag) As Boolean
            SyncLock Engine.Sync
                Dim m = TryCast(Engine.Get(handle), MixerChan)
                Dim c = Engine.Get(channel)
                If m Is Nothing OrElse c Is Nothing OrElse c Is m OrElse c.Owner IsNot Nothing Then Return False
                m.Sources.Add(New MixSource With {.Chan = c, .AutoFree = (flags And BASSFlag.BASS_STREAM_AUTOFREE) <> 0})
                c.Owner = m
                Return True
            End SyncLock
        End Function

        Public Shared Function BASS_Mixer_ChannelRemove(handle As Integer) As Boolean
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c Is Nothing OrElse c.Owner Is Nothing Then Return False
                c.Owner.RemoveSource(c)
                Return True
            End SyncLock
        End Function
    End Class

End Namespace
