' Stand-in for the Speech API's voice (ProgId "SAPI.SpVoice"), a device that is not to be had here:
' CreateObject("SAPI.SpVoice") makes this class, and Speak writes the words to standard output.

Namespace SpeechLib

    <System.Runtime.InteropServices.ProgId("SAPI.SpVoice")> _
    Public Class SpVoice

        Public Function Speak(ByVal Text As String) As Integer
            Console.WriteLine(Text)
            Return 1
        End Function

    End Class

End Namespace
