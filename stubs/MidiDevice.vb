' Stand-in for the MIDI output device (a sound card's synthesiser), which this machine does not
' have. It opens a MIDI file, reading its length with NAudio.Midi, and "plays" it from a start
' point to an end point in milliseconds by its own clock, making no sound; it tells whether it is
' still playing, and stops.
Friend Class MidiDevice
    Private ReadOnly clock As New Diagnostics.Stopwatch
    Private span As Double

    ''' <summary>The piece's own length in milliseconds.</summary>
    Public ReadOnly Length As Double

    Public Sub New(ByVal file As String)
        Dim piece As New NAudio.Midi.MidiFile(file, False)
        Dim lasttick, tick As Long
        Dim tempo As Double = 500000 ' microseconds a quarter note until a tempo event says otherwise
        Dim tempos As New SortedList(Of Long, Double)
        For Each track As IList(Of NAudio.Midi.MidiEvent) In piece.Events
            For Each ev As NAudio.Midi.MidiEvent In track
                If ev.AbsoluteTime > lasttick Then lasttick = ev.AbsoluteTime
                If TypeOf ev Is NAudio.Midi.TempoEvent Then tempos(ev.AbsoluteTime) = CType(ev, NAudio.Midi.TempoEvent).MicrosecondsPerQuarterNote
            Next
        Next
        tempos(lasttick) = tempo
        For Each change As KeyValuePair(Of Long, Double) In tempos
            If change.Key > lasttick Then Exit For
            Length += (change.Key - tick) * tempo / 1000 / piece.DeltaTicksPerQuarterNote
            tick = change.Key
            tempo = change.Value
        Next
    End Sub

    Public Sub Play(ByVal startms As Double, ByVal endms As Double)
        span = endms - startms
        clock.Restart()
    End Sub

    Public ReadOnly Property IsPlaying() As Boolean
        Get
            Return clock.IsRunning And clock.ElapsedMilliseconds < span
        End Get
    End Property

    Public Sub [Stop]()
        clock.Reset()
    End Sub
End Class
