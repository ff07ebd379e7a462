Public Class Falar

    Private Sub btnFalar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFalar.Click
        Dim Voz1 As New SpeechLib.SpVoiceClass

        Dim Msg As String = String.Empty 'Mensagem que o sistema vai falar para o usuário.

        Msg = txtMensagem.Text
        If String.IsNullOrEmpty(Msg) Then
            ' Restored in the box so the shown text matches what is spoken.
            txtMensagem.Text = "Olaaa! Tudo bem?"
            Msg = txtMensagem.Text
        End If

        ' Sliders fit SAPI ranges: speed -7 to 7 within -10 to 10, volume 0 to 100.
        Voz1.Rate = Velocidade.Value 'Define a velocidade da fala.
        Voz1.Volume = Volume.Value 'Define o volume da fala.
        Voz1.Speak(Msg) 'Vai "falar" a voz definida para que foi passada na string msg.
        Voz1.WaitUntilDone(Voz1.SynchronousSpeakTimeout)

    End Sub

End Class
