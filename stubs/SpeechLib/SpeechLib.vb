' Stand-in for SAPI's SpeechLib, the COM interop of Windows' speech library, which can't be had here:
' it hands speech on to espeak-ng. Where the environment variable SPEECHLIB_WAV names a file,
' espeak-ng writes the speech there instead of playing it. Only the members that Falar.vb calls.

Public Class SpVoiceClass
    Private lastSpeech As Process

    Public Property Rate As Integer = 0 '-10 a 10, 0 normal.
    Public Property Volume As Integer = 100 '0 a 100, 100 normal.
    Public Property SynchronousSpeakTimeout As Integer = 10000 'Milissegundos.

    ' Returns once the speech has ended.
    Public Sub Speak(ByVal Text As String)
        ' espeak-ng's -a is 100 at normal volume; its normal speed is 175 words a minute,
        ' and SAPI's rate 10 is about three times that, -10 about a third.
        Dim args As String = "--stdin -a " & Volume & " -s " & CInt(175 * 3 ^ (Rate / 10))
        Dim wav As String = Environment.GetEnvironmentVariable("SPEECHLIB_WAV")
        If Not String.IsNullOrEmpty(wav) Then args &= " -w """ & wav & """"
        Dim info As New ProcessStartInfo("espeak-ng", args)
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        lastSpeech = Process.Start(info)
        Dim bytes As Byte() = New Global.System.Text.UTF8Encoding(False).GetBytes(Text)
        lastSpeech.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
        lastSpeech.StandardInput.Close()
        lastSpeech.WaitForExit()
    End Sub

    Public Function WaitUntilDone(ByVal msTimeout As Integer) As Boolean
        Return lastSpeech Is Nothing OrElse lastSpeech.WaitForExit(msTimeout)
    End Function
End Class
