' Stand-in for the MCI sequencer of winmm.dll, which can't be had off Windows; the build uses it
' in place of winmm.dll there. It takes the commands that MyMidi sends (open, play, status ...
' mode, stop, close) on an alias, keeps each alias's file and mode, answers status from them,
' and makes no sound.
Module Winmm

    Private Const MCIERR_UNRECOGNIZED_COMMAND As Integer = 261
    Private Const MCIERR_INVALID_DEVICE_NAME As Integer = 263
    Private Const MCIERR_FILE_NOT_FOUND As Integer = 275

    Private Files As New Dictionary(Of String, String)     ' alias -> file
    Private Modes As New Dictionary(Of String, String)     ' alias -> mode

    Function mciSendString(ByVal Command As String, ByVal ReturnString As System.Text.StringBuilder, ByVal ReturnLength As Integer, ByVal Callback As IntPtr) As Integer
        Dim Words() As String = Command.Split(" "c)
        Dim Name As String

        If Words(0) = "open" Then
            Dim File As String = Command.Split(""""c)(1)
            If Not IO.File.Exists(File) Then Return MCIERR_FILE_NOT_FOUND
            Name = Words(Array.IndexOf(Words, "alias") + 1)
            Files(Name) = File
            Modes(Name) = "stopped"
            Return 0
        End If

        Name = Words(1)
        If Not Files.ContainsKey(Name) Then Return MCIERR_INVALID_DEVICE_NAME
        Select Case Words(0)
            Case "play"
                Modes(Name) = "playing"
            Case "stop"
                Modes(Name) = "stopped"
            Case "close"
                Files.Remove(Name)
                Modes.Remove(Name)
            Case "status"
                ReturnString.Append(Modes(Name))
            Case Else
                Return MCIERR_UNRECOGNIZED_COMMAND
        End Select
        Return 0
    End Function

End Module
