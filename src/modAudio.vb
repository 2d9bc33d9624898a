' Builds a BASS mixing graph: ChannelMix plays 44100 Hz stereo output, and ChanAud, a decode-only
' mixer, is added to it as a source. Other channels join either mixer downmixed and with AUTOFREE,
' so the library frees each one when it ends. InitializeMixer must run first, because the other
' calls use its handles.
Option Strict Off

Imports Un4seen.Bass
Imports Un4seen.Bass.Misc
Imports Un4seen.Bass.AddOn
Imports Un4seen.Bass.AddOn.Mix

Module modAudio

    Public ChannelMix As Integer
    Public ChanAud As Integer
    Public ChanRec As Integer

    Public Sub InitializeMixer()

        'mixer creation
        ChannelMix = BassMix.BASS_Mixer_StreamCreate(44100, 2, BASSFlag.BASS_MIXER_POSEX)
        ' A zero handle means creation failed; the message is shown but setup carries on.
        If ChannelMix = 0 Then
            MessageBox.Show("Could not create mixer!")
        End If
        'set mixer playing as soon as it contains data (so questions arent asked)
        Bass.BASS_ChannelPlay(ChannelMix, False)

        'Channel mixer for audio records
        ChanAud = BassMix.BASS_Mixer_StreamCreate(44100, 2, BASSFlag.BASS_STREAM_DECODE Or BASSFlag.BASS_MIXER_POSEX)
        ' ChanAud has no output of its own, so it is heard only through ChannelMix.
        BassMix.BASS_Mixer_StreamAddChannel(ChannelMix, ChanAud, BASSFlag.BASS_MIXER_DOWNMIX)
        Bass.BASS_ChannelPlay(ChannelMix, False)

    End Sub

    Public Sub AddChannel(ByVal channel As Integer)

        BassMix.BASS_Mixer_StreamAddChannel(ChannelMix, channel, BASSFlag.BASS_MIXER_DOWNMIX Or BASSFlag.BASS_STREAM_AUTOFREE)

    End Sub

    Public Sub AddChannelToAudioMixer(ByVal channel As Integer)

        BassMix.BASS_Mixer_StreamAddChannel(ChanAud, channel, BASSFlag.BASS_STREAM_AUTOFREE Or BASSFlag.BASS_MIXER_DOWNMIX)

    End Sub

    Public Sub RemoveChannel(ByVal Channel As Integer)

        'Se déconnecte et se vide du mixer
        BassMix.BASS_Mixer_ChannelRemove(Channel)

    End Sub

    Public Function CreateTempChannel() As Integer

        Return Bass.BASS_StreamCreate(44100, 2, BASSFlag.BASS_STREAM_DECODE, Nothing, IntPtr.Zero)

    End Function

End Module
