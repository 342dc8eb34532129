Imports System.Net

Class PlayerTests

    ' Job 7: a stream that cannot be opened shows the connection error message.
    Public Shared Sub UnreachableStreamShowsConnectionError()
        Dim form = StartForm()
        WebRequest.DefaultWebProxy = Nothing
        form.TextBox1.Text = ClosedPort
        form.Link_Hinzufügen.PerformClick()
        form.ListView1.Items(0).Selected = True
        Raise(form.ListView1, "OnDoubleClick", EventArgs.Empty)
        WaitFor(Function() form.ErrorAuslesen.Visible, "error message shown", 12000)
        Pump(300)
        Check(form.ErrorAuslesen.Text.StartsWith("WebradioS kann nicht verbinden!"), "error text: " & form.ErrorAuslesen.Text)
    End Sub

    ' Job 7: the status line shows the player's status of the stream that plays.
    Public Shared Sub StatusLineShowsPlayingStream()
        Dim form = StartForm()
        form.Button4.PerformClick()
        WaitFor(Function() form.Label9.Text.Contains("Wiedergabe von Teststation"), "status line: " & form.Label9.Text)
    End Sub

    ' Job 3 and 4: after the Play/Pause button stopped a station, the tray menu's item resumes it.
    Public Shared Sub TrayItemResumesAfterButton()
        Dim form = StartForm()
        form.Button4.PerformClick()
        form.Play_Stop_Musikplay.PerformClick()
        Equal("Play", form.PlayStopToolStripMenuItem.Text, "tray item after the button")
        Check(form.AxRadioPlayer1.status = "Beendet", "stopped: " & form.AxRadioPlayer1.status)
        form.PlayStopToolStripMenuItem.PerformClick()
        Equal("Pause", form.Play_Stop_Musikplay.Text, "button after the tray item")
        WaitFor(Function() form.AxRadioPlayer1.status.StartsWith("Wiedergabe von"), "playing again")
    End Sub

End Class

Class TrayTests

    ' Job 4: closing hides the window to the tray; Öffnen shows it again with its taskbar entry.
    Public Shared Sub OpenFromTrayShowsWindowInTaskbar()
        Dim form = StartForm()
        form.Close()
        Pump(100)
        Check(Not form.Visible And form.System_Tray.Visible, "hidden to the tray")
        form.ÖffnenToolStripMenuItem.PerformClick()
        Pump(100)
        Check(form.Visible And form.ShowInTaskbar And Not form.System_Tray.Visible, "shown with a taskbar entry")
    End Sub

End Class

Class SpendeTests

    ' Job 9: Spende plays Test.wav from the working folder and the program goes on running.
    Public Shared Sub SpendePlaysTestWav()
        Dim form = StartForm()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Test.wav"), "Test.wav")
        form.Spende.PerformClick()
        Pump(1500)
        Check(form.Visible, "still running")
    End Sub

End Class
