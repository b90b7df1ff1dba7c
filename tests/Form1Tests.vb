Imports System.Reflection
Imports Xunit

Public Class Form1Tests

    ' The main form as the program makes it: My.Application's OnCreateMainForm.
    Private Shared Function StartupForm() As Form
        ' Finds My.MyApplication by name in the assembly holding Form1 and creates it without
        ' running the application loop.
        Dim App = Activator.CreateInstance(GetType(Talk_i_2.Form1).Assembly.GetType("Talk_i_2.My.MyApplication"))
        ' OnCreateMainForm is non-public, so it is invoked through reflection; it sets the main
        ' form read on the next line.
        App.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
        Return App.ApplicationContext.MainForm
    End Function

    <Fact>
    Public Sub StartupFormOpensWithTitleAndIcon()
        Using Form = StartupForm()
            Form.Show()
            Assert.Equal("Talk-i 2", Form.Text)
            Assert.Equal(16, Form.Icon.Width)
        End Using
    End Sub

    <Fact>
    Public Sub SpeakSpeaksTheTypedText()
        ' The temp file starts empty, so the size check below passes only if speech was written
        ' into it.
        Dim Wav = IO.Path.GetTempFileName()
        ' SpVoice passes this path to espeak-ng's -w option.
        Environment.SetEnvironmentVariable("SPVOICE_WAV", Wav)
        Using Form = StartupForm()
            Form.Show()
            Form.Controls("TextBox").Text = "Hello there."
            CType(Form.Controls("SpeakButton"), Button).PerformClick()
        End Using
        ' The file is complete only once espeak-ng exits, so every espeak-ng process is awaited
        ' before measuring.
        For Each Espeak In Process.GetProcessesByName("espeak-ng")
            Espeak.WaitForExit()
        Next
        ' Half a second or more of 16-bit mono speech at 22050 Hz.
        Assert.True(New IO.FileInfo(Wav).Length > 22050)
    End Sub

End Class
