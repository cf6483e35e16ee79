' Stand-in for SpeechLib, the COM interop of Windows' speech engine (SAPI), which is not to be had
' here. It holds only what the program calls: SpVoice.Speak writes the text it is given as one line
' to standard output instead of speaking it.
Namespace SpeechLib

    Public Enum SpeechVoiceSpeakFlags
        SVSFDefault = 0
    End Enum

    Public Class SpVoice
        Public Function Speak(ByVal Text As String, Optional ByVal Flags As SpeechVoiceSpeakFlags = SpeechVoiceSpeakFlags.SVSFDefault) As Integer
            Console.Out.WriteLine(Text)
            Console.Out.Flush()
            Return 0
        End Function
    End Class
End Namespace
