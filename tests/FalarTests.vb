''' <summary>
''' Drives a shown Falar form with SPEECHLIB_WAV pointing at a temp file, so each click of the speak
''' button leaves its speech as bytes to compare. The constructor sets the variable before any
''' click, and ClickFalar clears the file first. One test also starts the built program under mono
''' to check that it stays running.
''' </summary>
Public Class FalarTests
    Implements IDisposable

    Private ReadOnly wav As String = Path.GetTempFileName()
    Private ReadOnly form As New Falar()

    Public Sub New()
        ' Without this, espeak-ng would play the speech aloud and leave nothing to read back.
        Environment.SetEnvironmentVariable("SPEECHLIB_WAV", wav)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(wav)
    End Sub

    ' Clicks "Falar a mensagem acima" and returns the speech that espeak-ng wrote.
    Private Function ClickFalar() As Byte()
        ' If no speech is written, ReadAllBytes then throws rather than returning an earlier
        ' click's bytes.
        File.Delete(wav)
        form.btnFalar.PerformClick()
        Return File.ReadAllBytes(wav)
    End Function

    <Fact>
    Public Sub StartOpensFalarAndKeepsRunning()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AplicacaoFalar.exe")
        Using program As Process = Process.Start("mono", """" & exe & """")
            Try
                ' False means the program was still running after five seconds.
                Assert.False(program.WaitForExit(5000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SpeaksTheMessageAtTheSlidersVolumeAndSpeed()
        form.txtMensagem.Text = "Bom dia, como vai?"
        form.Volume.Value = 100
        form.Velocidade.Value = -7
        Dim slow As Byte() = ClickFalar()
        form.Velocidade.Value = 7
        Dim fast As Byte() = ClickFalar()
        Assert.True(fast.Length * 2 < slow.Length)
        ' Skipping the 44-byte WAV header leaves only samples, which must not all be silent.
        Assert.Contains(fast.Skip(44), Function(b) b <> 0)
        form.Volume.Value = 0
        Assert.DoesNotContain(ClickFalar().Skip(44), Function(b) b <> 0)
    End Sub

    <Fact>
    Public Sub EmptyMessageSpeaksTheGreetingPutBackInTheBox()
        form.txtMensagem.Text = ""
        Dim spoken As Byte() = ClickFalar()
        Assert.Equal("Olaaa! Tudo bem?", form.txtMensagem.Text)
        ' Speaking the restored greeting again must give the same bytes as the empty-box click.
        Assert.Equal(ClickFalar(), spoken)
    End Sub
End Class
