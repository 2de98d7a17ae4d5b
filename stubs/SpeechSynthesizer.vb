' Stand-in for System.Speech, which Mono lacks. Speak hands the text to espeak-ng and waits for it;
' as these machines have no sound device, the speech goes to speech.wav in the temp folder.
Namespace Global.System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Implements IDisposable

        ' -10 to 10, 0 the middle: each step of 10 triples or thirds espeak-ng's default speed of 175.
        Public Property Rate As Integer

        Public Sub Speak(ByVal textToSpeak As String)
            Dim textFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "speech.txt")
            IO.File.WriteAllText(textFile, textToSpeak)
            Dim speed As Integer = CInt(175 * 3 ^ (Rate / 10))
            Using espeak As Process = Process.Start(New ProcessStartInfo("espeak-ng", "-s " & speed & " -f """ & textFile & """ -w """ & IO.Path.Combine(IO.Path.GetTempPath(), "speech.wav") & """") With {.UseShellExecute = False})
                espeak.WaitForExit()
            End Using
        End Sub

        ' Each espeak-ng run has ended by the time Speak returns, so nothing is left to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
