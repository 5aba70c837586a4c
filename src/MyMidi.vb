''' <summary>
''' Background music through the MCI sequencer. The timer calls PlayLoopMidi every 2 s, which
''' plays the song again once it has stopped.
''' </summary>
Module MyMidi

    Public MidiName As String = ""
    Private OpenName As String = ""     ' いま開いている曲

#If Not MCI_STUB Then
    Private Declare Auto Function mciSendString Lib "winmm.dll" (ByVal lpstrCommand As String, ByVal lpstrReturnString As System.Text.StringBuilder, ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer
#End If

    Sub PlayLoopMidi()
        Dim Mode As New System.Text.StringBuilder(32)
        If MidiName <> OpenName Then
            Stopmidi()
            mciSendString("open """ & IO.Path.Combine(Application.StartupPath, "data", MidiName) & """ type sequencer alias midi", Nothing, 0, IntPtr.Zero)
            OpenName = MidiName
        Else
            mciSendString("status midi mode", Mode, Mode.Capacity, IntPtr.Zero)
            If Mode.ToString = "playing" Then Exit Sub
        End If
        mciSendString("play midi from 0", Nothing, 0, IntPtr.Zero)
    End Sub

    Sub Stopmidi()
        mciSendString("stop midi", Nothing, 0, IntPtr.Zero)
        mciSendString("close midi", Nothing, 0, IntPtr.Zero)
        OpenName = ""
    End Sub

End Module
