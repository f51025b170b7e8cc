' Stand-in for the speech synthesizer of Windows' System.Speech, which Mono does not have.
' Nothing is spoken aloud: each phrase is written on standard output as one line "speak: <phrase>".
Namespace System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Console.WriteLine("speak: " & textToSpeak)
        End Sub

        ' A written line is already finished, so there is nothing queued to cancel.
        Public Sub SpeakAsyncCancelAll()
        End Sub
    End Class
End Namespace
