Public Class Form1


    Private Sub SpeakButton_Click(sender As Object, e As EventArgs) Handles SpeakButton.Click


        Dim Speaker
        Speaker = CreateObject("SAPI.spvoice")
        ' SVSFlagsAsync (1): speak in the background, so the form stays responsive.
        Speaker.Speak(TextBox.Text, 1)

    End Sub

End Class
