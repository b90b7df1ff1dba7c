' Stand-in for SAPI's SpVoice, the Windows speech engine (a device this machine lacks):
' CreateObject finds it by its ProgId, and it hands the text to espeak-ng on its standard input.
' Where SPVOICE_WAV names a file, espeak-ng writes the speech there instead of to the sound card.
<System.Runtime.InteropServices.ProgId("SAPI.SpVoice")>
Public Class SpVoice

    Public Sub Speak(Text As String, Optional Flags As Integer = 0)
        Dim Wav = Environment.GetEnvironmentVariable("SPVOICE_WAV")
        Dim StartInfo As New ProcessStartInfo("espeak-ng", If(String.IsNullOrEmpty(Wav), "", "-w """ & Wav & """"))
        StartInfo.UseShellExecute = False
        StartInfo.RedirectStandardInput = True
        Dim Espeak = Process.Start(StartInfo)
        Espeak.StandardInput.Write(Text)
        Espeak.StandardInput.Close()
        ' SVSFlagsAsync (1): return at once instead of waiting for the speech to end.
        If (Flags And 1) = 0 Then Espeak.WaitForExit()
    End Sub

End Class
