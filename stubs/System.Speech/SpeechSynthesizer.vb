' Stand-in for System.Speech, which Mono does not have: only the members Club Raffle calls.
' SpeakAsync hands the text to espeak-ng when that program is installed, and says nothing
' otherwise.
Namespace System.Speech.Synthesis

    Public Class SpeechSynthesizer

        ''' <summary>0 to 100, as in System.Speech; espeak-ng takes an amplitude of 0 to 200.</summary>
        Public Property Volume As Integer = 100

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Dim speaker As New Diagnostics.ProcessStartInfo("espeak-ng")
            speaker.Arguments = "-a " & (Volume * 2).ToString() & " """ & textToSpeak.Replace("""", "") & """"
            speaker.UseShellExecute = False
            speaker.CreateNoWindow = True
            Try
                Diagnostics.Process.Start(speaker)
            Catch ex As ComponentModel.Win32Exception
            End Try
        End Sub

    End Class

End Namespace
