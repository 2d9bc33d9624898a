' Stand-in replacement for Un4seen's Bass.Net (Misc DSPs), written for this project: a gain and a
' peak level meter working on the samples the channel plays in the software engine.
Namespace Un4seen.Bass.Misc

    ''' <summary>Multiplies the samples of its channel by Gain while started.</summary>
    Public Class DSP_Gain
        Implements IDisposable
        Private ReadOnly handle As Integer
        Public Property Gain As Double = 1

        Public Sub New(channel As Integer, priority As Integer)
            handle = channel
        End Sub

        Public Sub Start()
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c IsNot Nothing AndAlso Not c.Dsps.Contains(Me) Then c.Dsps.Add(Me)
            End SyncLock
        End Sub

        Public Sub [Stop]()
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c IsNot Nothing Then c.Dsps.Remove(Me)
            End SyncLock
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            [Stop]()
        End Sub

        Friend Sub Apply(buf As Short(), count As Integer)
            Dim g As Single = CSng(Gain)
            If g = 1 Then Return
            For i As Integer = 0 To count - 1
                buf(i) = Chan.Clip(buf(i) * g)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Measures the peaks of what its channel plays (after its DSPs and volume) and, every UpdateTime
    ''' seconds of played audio, sets LevelL/LevelR (0..32768), then raises
    ''' Notification on the engine's thread. CalcRMS is accepted; the levels are peaks.
    ''' </summary>
    Public Class DSP_PeakLevelMeter
        Implements IDisposable
        Private ReadOnly handle As Integer
        Private maxL As Integer, maxR As Integer, frames As Integer

        Public Event Notification(sender As Object, e As EventArgs)
        Public Property CalcRMS As Boolean
        Public Property UpdateTime As Single = 0.1F
        Public ReadOnly Property LevelL As Integer
        Public ReadOnly Property LevelR As Integer

        Public Sub New(channel As Integer, priority As Integer)
            handle = channel
        End Sub

        Public Sub Start()
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c IsNot Nothing AndAlso Not c.Meters.Contains(Me) Then c.Meters.Add(Me)
            End SyncLock
        End Sub

        Public Sub [Stop]()
            SyncLock Engine.Sync
                Dim c = Engine.Get(handle)
                If c IsNot Nothing Then c.Meters.Remove(Me)
            End SyncLock
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            [Stop]()
        End Sub

        ''' <summary>Called by the engine for each block the channel plays.</summary>
        Friend Sub Feed(peakL As Integer, peakR As Integer, count As Integer, freq As Integer)
            maxL = Math.Max(maxL, peakL)
            maxR = Math.Max(maxR, peakR)
            frames += count
            If frames >= Math.Max(1, UpdateTime * freq) Then
                _LevelL = Math.Min(maxL, 32768)
                _LevelR = Math.Min(maxR, 32768)
                maxL = 0 : maxR = 0 : frames = 0
                Engine.Post(Sub() RaiseEvent Notification(Me, EventArgs.Empty))
            End If
        End Sub
    End Class

End Namespace
