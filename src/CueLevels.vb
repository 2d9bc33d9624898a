''' <summary>
''' Finds where a track's sound first rises above a dB threshold and where it last stays above
''' it, by reading levels from a BASS channel.
''' </summary>
Public Class CueLevels
    Private Channel As Integer
    Private tempLevel As Double
    Private Buffer() As Byte

    ''' <summary>
    ''' Create CueLevels for an existing Bass Channel
    ''' </summary>
    ''' <param name="Chan">Bass Channel</param>
    ''' <param name="BufferSize">Buffer size used when CueOut finding</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Chan As Integer, Optional ByVal BufferSize As Integer = 4096)
        'Find CueIn and CueOut Points
        Channel = Chan
        ' ReDim gives BufferSize + 1 bytes, so the default 4096 gives 4097. Only Buffer.Length
        ' is used, as the byte step when seeking in CueOut.
        ReDim Buffer(BufferSize)
    End Sub

    ''' <summary>
    ''' Create CueLevels without an existing Bass Channel
    ''' </summary>
    ''' <param name="Filename">File to Find CueIn and CueOut points for</param>
    ''' <param name="BufferSize">Buffer Size used when CueOut finding</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Filename As String, Optional ByVal BufferSize As Integer = 4096)
        ' A decode stream is only read through these calls, never played. The prescan flag
        ' asks BASS to scan the file so that seeking and the length are exact.
        Channel = Un4seen.Bass.Bass.BASS_StreamCreateFile(Filename, 0, 0, Un4seen.Bass.BASSFlag.BASS_STREAM_DECODE Or Un4seen.Bass.BASSFlag.BASS_MUSIC_PRESCAN)
        ReDim Buffer(BufferSize)
    End Sub

    ''' <summary>
    ''' Get the Cue In Point for the Given Channel
    ''' </summary>
    ''' <param name="Level">dB level at which to perform Cue IN</param>
    ''' <returns>Seconds from Start of track where the Level rises above the threshold</returns>
    ''' <remarks>Thread Blocking. This function Blocks until the Cue Point is found</remarks>
    Public Function CueIn(ByVal Level As Double) As Single
        'Playback from Start
        Un4seen.Bass.Bass.BASS_ChannelSetPosition(Channel, 0)
        Do
            ' On a decode channel each level read consumes data, so this loop walks forward
            ' through the track.
            tempLevel = GetDB(Un4seen.Bass.Bass.BASS_ChannelGetLevel(Channel))
            If tempLevel > Level Then
                Return CSng(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(Channel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(Channel)))
            End If
            System.Windows.Forms.Application.DoEvents()
        Loop While Un4seen.Bass.Bass.BASS_ChannelIsActive(Channel)
        ' Nothing in a Single function gives 0 when no level passes the threshold.
        Return Nothing
    End Function

    ''' <summary>
    ''' Get the Cue Out Point for the Given Channel
    ''' </summary>
    ''' <param name="Level">dB level at which to perform Cue OUT</param>
    ''' <returns>Seconds from Start of track where the Level Drops below the threshold</returns>
    ''' <remarks>Thread Blocking. This function Blocks until the Cue Point is found</remarks>
    Public Function CueOut(ByVal Level As Double) As Single
        ' Static locals keep their value per instance between calls, so Prevlevel is reset at
        ' the start of every call.
        Static Prevlevel As Boolean
        Static curLevel As Double
        Prevlevel = False
        ' The search starts one buffer length before the end and walks backwards.
        Un4seen.Bass.Bass.BASS_ChannelSetPosition(Channel, Un4seen.Bass.Bass.BASS_ChannelGetLength(Channel) - Buffer.Length)
        Do
            curLevel = GetDB(Un4seen.Bass.Bass.BASS_ChannelGetLevel(Channel))
            If curLevel > Level Then
                ' Two reads in a row above Level are needed, so a single spike does not count.
                ' Adding Buffer.Length gives the end of that chunk.
                If Prevlevel Then
                    Return CSng(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(Channel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(Channel) + Buffer.Length))
                End If
                Prevlevel = True
            Else
                Prevlevel = False
            End If
            ' Steps back two buffer lengths from the position after the read, 8194 bytes with
            ' the default size. A failed seek ends the search with 0.
            If Not Un4seen.Bass.Bass.BASS_ChannelSetPosition(Channel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(Channel) - 2 * Buffer.Length) Then
                Return Nothing
            End If
            System.Windows.Forms.Application.DoEvents()
        Loop While Un4seen.Bass.Bass.BASS_ChannelGetPosition(Channel) > 0
        ' If the start is reached without a hit, the channel length is returned, in seconds.
        Return CSng(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(Channel, Un4seen.Bass.Bass.BASS_ChannelGetLength(Channel)))
    End Function

    ''' <summary>
    ''' Averages the left and right peak words and converts them against full scale 32768. For
    ''' example, both at 16384 gives about -6 dB.
    ''' </summary>
    Private Function GetDB(ByVal Level As Int64) As Double
        Return Un4seen.Bass.Utils.LevelToDB((Un4seen.Bass.Utils.LowWord32(Level) + Un4seen.Bass.Utils.HighWord32(Level)) \ 2, 32768)
    End Function

End Class
