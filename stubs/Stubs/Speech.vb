' Stand-in for System.Speech, which Mono does not have: speech goes to an audio device, so each
' spoken text is written as a line on standard output instead.
Namespace System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Implements IDisposable

        Public Sub SetOutputToDefaultAudioDevice()
        End Sub

        Public Sub Speak(ByVal textToSpeak As String)
            Console.WriteLine(textToSpeak)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
