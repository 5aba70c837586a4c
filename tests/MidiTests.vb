Public Class MidiTests

    Private Function Mode() As String
        Dim Answer As New Text.StringBuilder(32)
        Winmm.mciSendString("status midi mode", Answer, Answer.Capacity, IntPtr.Zero)
        Return Answer.ToString
    End Function

    <Fact>
    Sub PlayLoopMidi_PlaysTheSongAgainOnceItStops()
        MyMidi.MidiName = "mugi.mid"
        MyMidi.PlayLoopMidi()
        Assert.Equal("playing", Mode())

        ' The song ends; the next tick of the timer plays it again.
        Winmm.mciSendString("stop midi", Nothing, 0, IntPtr.Zero)
        Assert.Equal("stopped", Mode())
        MyMidi.PlayLoopMidi()
        Assert.Equal("playing", Mode())

        ' Another song replaces the one playing: here one that isn't there, so nothing plays.
        MyMidi.MidiName = "nai.mid"
        MyMidi.PlayLoopMidi()
        Assert.Equal("", Mode())

        MyMidi.MidiName = "mugi.mid"
        MyMidi.PlayLoopMidi()
        MyMidi.Stopmidi()
        Assert.Equal(263, Winmm.mciSendString("status midi mode", New Text.StringBuilder(32), 32, IntPtr.Zero))
    End Sub

End Class
