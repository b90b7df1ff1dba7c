Public Class Form1


    Private Sub SpeakButton_Click(sender As Object, e As EventArgs) Handles SpeakButton.Click


        Dim Speaker
        Speaker = CreateObject("SAPI.spvoice")
        ' Speak uses synchronous default flags, so the form freezes until speech finishes.
        Speaker.Speak(TextBox.Text)

    End Sub

End Class
