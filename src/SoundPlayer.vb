''' <summary>
''' The music: a MIDI piece played through the MIDI output device from a start point to an end
''' point, in milliseconds; an empty point stands for the piece's own start or end.
''' </summary>
Module SoundPlayer
    Private device As MidiDevice

    Public Sub PlayMidi(ByVal file As String, ByVal startpoint As String, ByVal endpoint As String)
        StopMidi()
        midiexists = FileExist(file)
        If Not midiexists Then Exit Sub
        Try
            device = New MidiDevice(file)
        Catch Ex As Exception
            midiexists = False
            Exit Sub
        End Try
        device.Play(Val(startpoint), IIf(endpoint = "", device.Length, Val(endpoint)))
        midiplaying = True
    End Sub

    Public Sub StopMidi()
        If Not device Is Nothing Then device.Stop()
        midiplaying = False
    End Sub

    ''' <summary>
    ''' Called every half second by the test forms: a piece that has reached its end point is
    ''' played again from its start point.
    ''' </summary>
    Public Sub CheckMidi(ByVal file As String, ByVal startpoint As String, ByVal endpoint As String)
        If midiplaying AndAlso Not device.IsPlaying Then PlayMidi(file, startpoint, endpoint)
    End Sub
End Module
