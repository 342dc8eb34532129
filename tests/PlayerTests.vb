Imports System.Net

Class PlayerTests

    ' Job 7: a stream that cannot be opened shows the connection error message, and the red lamp
    ' blinks while no stream information arrives; a working link hides the error, and the lamp
    ' stays lit once the station sends its information. The closed port's address names no file,
    ' so the lamp timer meets an empty media name.
    Public Shared Sub UnreachableStreamShowsErrorAndRedLamp()
        Dim form = StartForm("Aus;;Aus;;" & ClosedPort & ";;" & vbCrLf & "Test;;Test;;http://radio.example/liste;;" & vbCrLf)
        WebRequest.DefaultWebProxy = Nothing
        form.ListView1.Items(0).Selected = True
        Raise(form.ListView1, "OnDoubleClick", EventArgs.Empty)
        WaitFor(Function() form.ErrorAuslesen.Visible, "error message shown", 12000)
        Pump(300)
        Check(form.ErrorAuslesen.Text.StartsWith("WebradioS kann nicht verbinden!"), "error text: " & form.ErrorAuslesen.Text)
        WaitFor(Function() Not form.Label7.Visible, "red lamp off", 13000)
        WaitFor(Function() form.Label7.Visible, "red lamp on again", 1500)
        WebRequest.DefaultWebProxy = New WebProxy(Stream.Url)
        form.ListView1.Items(0).Selected = False
        form.ListView1.Items(1).Selected = True
        Raise(form.ListView1, "OnDoubleClick", EventArgs.Empty)
        Check(Not form.ErrorAuslesen.Visible, "error hidden")
        WaitFor(Function() form.Label8.Visible, "green lamp while loading", 2000)
        WaitFor(Function() form.AxRadioPlayer1.status.StartsWith("Wiedergabe von"), "playing")
        Pump(700)
        For i As Integer = 1 To 15
            Pump(100)
            Check(form.Label7.Visible, "red lamp stays lit")
        Next
    End Sub

    ' Job 7: the status line shows the player's status of the stream that plays.
    Public Shared Sub StatusLineShowsPlayingStream()
        Dim form = StartForm()
        form.Button4.PerformClick()
        WaitFor(Function() form.Label9.Text.Contains("Wiedergabe von Teststation"), "status line: " & form.Label9.Text)
    End Sub

    ' Job 3 and 4: after the Play/Pause button stopped a station while it loads, with no media name
    ' yet, the tray menu's item resumes it.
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

Class StationTests

    ' Job 2: a preset station starts, shows Pause in red on the button and the tray item, and is saved.
    Public Shared Sub PresetStationStartsAndIsSaved()
        Dim form = StartForm()
        form.Button4.PerformClick()
        Equal("http://178.77.68.184:8000/", form.AxRadioPlayer1.URL, "player URL")
        For Each shown As Object In {form.Play_Stop_Musikplay, form.PlayStopToolStripMenuItem}
            Equal("Pause", shown.Text, "text")
            Equal(Color.Red, shown.BackColor, "colour")
        Next
        Equal("FANTASTIC-RADIO.", form.Auslesen2.Text, "station line")
        Global.WebradioS.My.MySettings.Default.Reload()
        Equal("http://178.77.68.184:8000/", Global.WebradioS.My.MySettings.Default.Save2, "Save2")
        Equal("Das Webradio empfängt gerade den Radiosender", Global.WebradioS.My.MySettings.Default.Save3, "Save3")
        Equal("FANTASTIC-RADIO.", Global.WebradioS.My.MySettings.Default.Save4, "Save4")
        WaitFor(Function() form.AxRadioPlayer1.status.StartsWith("Wiedergabe von"), "stream opened through the proxy")
    End Sub

    ' Only a lime, yellow or red status allows a station change.
    Public Shared Sub PresetStationIgnoredInOtherState()
        Dim form = StartForm()
        form.Auslesen1.ForeColor = Color.Gold
        form.Button4.PerformClick()
        Equal("", form.AxRadioPlayer1.URL, "player URL")
        Equal("Play", form.Play_Stop_Musikplay.Text, "play button")
    End Sub

    ' Job 7: Play with no station chosen asks for one and is disabled.
    Public Shared Sub PlayWithoutStationAsksForOne()
        Dim form = StartForm()
        form.Auslesen1.Text = ""
        Pump(100)
        Check(Not form.Play_Stop_Musikplay.Enabled, "Play disabled")
        Check(form.ErrorAuslesen.Visible And form.ErrorAuslesen.Text = "Radiosender bitte auswählen!", "prompt: " & form.ErrorAuslesen.Text)
    End Sub

    ' Job 8: Info shows the stream's title and bitrate beside the main window, also for a stream that
    ' sends no bitrate; a second click closes it.
    Public Shared Sub InfoWindowShowsStreamBeside()
        Dim form = StartForm("Ohne;;Ohne;;http://radio.example/ohne-bitrate;;" & vbCrLf)
        form.Button4.PerformClick()
        WaitFor(Function() form.AxRadioPlayer1.status.StartsWith("Wiedergabe von"), "playing")
        form.Button35.PerformClick()
        Dim info = Global.WebradioS.My.MyProject.Forms.RadioplayerInformationen
        WaitFor(Function() info.Senderinformation.Text.Contains("Title: Testtitle"), "title: " & info.Senderinformation.Text)
        Check(info.Senderinformation.Text.Contains("Bitrate: 128 kbps"), "bitrate: " & info.Senderinformation.Text)
        Equal(form.Left - 412, info.Left, "left")
        Equal(form.Top, info.Top, "top")
        form.ListView1.Items(0).Selected = True
        Raise(form.ListView1, "OnDoubleClick", EventArgs.Empty)
        WaitFor(Function() info.Senderinformation.Text.Contains("Bitrate: 0 kbps"), "no bitrate: " & info.Senderinformation.Text)
        Check(info.Senderinformation.Text.Contains("Abstract: "), "abstract line: " & info.Senderinformation.Text)
        form.Button35.PerformClick()
        Check(Not info.Visible, "closed")
    End Sub

End Class

Class VolumeTests

    ' Job 5: + and − step by 5 and stop at 100 and 0; the label follows with its colour bands.
    Public Shared Sub VolumeButtonsStepAndColour()
        Dim form = StartForm()
        For i As Integer = 1 To 11
            form.Plus.PerformClick()
        Next
        Equal(100, form.TrackBar1.Value, "capped at 100")
        Equal("100%", form.Trackbarmessung.Text, "label")
        Pump(100)
        Equal(Color.Lime, form.Trackbarmessung.ForeColor, "colour at 100")
        Dim bands = {New With {.Value = 75, .Colour = Color.Lime}, New With {.Value = 70, .Colour = Color.Gold},
                     New With {.Value = 50, .Colour = Color.Gold}, New With {.Value = 45, .Colour = Color.Orange},
                     New With {.Value = 25, .Colour = Color.Orange}, New With {.Value = 20, .Colour = Color.Red}}
        For Each band In bands
            Do While form.TrackBar1.Value > band.Value
                form.Minus.PerformClick()
            Loop
            Pump(100)
            Equal(band.Colour, form.Trackbarmessung.ForeColor, "colour at " & band.Value)
        Next
        For i As Integer = 1 To 5
            form.Minus.PerformClick()
        Next
        Equal(0, form.TrackBar1.Value, "stops at 0")
        Equal("0%", form.Trackbarmessung.Text, "label at 0")
        Pump(100)
        Equal(0, form.AxRadioPlayer1.settings.volume, "player volume")
    End Sub

End Class

Class WindowTests

    ' Job 4: closing hides the window to the tray; a double-click on the tray icon shows it again,
    ' with the station still playing and the playlist unchanged.
    Public Shared Sub CloseHidesToTrayAndDoubleClickShows()
        Dim form = StartForm("Eins;;Eins;;http://127.0.0.1/eins;;" & vbCrLf & "Zwei;;Zwei;;http://127.0.0.1/zwei;;" & vbCrLf)
        form.Button4.PerformClick()
        form.Close()
        Pump(100)
        Check(Not form.IsDisposed And Not form.Visible, "close cancelled, window hidden")
        Check(form.System_Tray.Visible, "tray icon shown")
        Raise(form.System_Tray, "OnDoubleClick", EventArgs.Empty)
        Pump(100)
        Check(form.Visible And form.ShowInTaskbar, "shown again")
        Equal(2, form.ListView1.Items.Count, "playlist unchanged")
        Equal("Pause", form.Play_Stop_Musikplay.Text, "station still plays")
    End Sub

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

    ' Job 9: the size switch toggles between the mini player and the full window.
    Public Shared Sub SizeSwitchToggles()
        Dim form = StartForm()
        form.Schalter_Button.PerformClick()
        Equal(New Size(779, 588), form.Size, "full window")
        form.Schalter_Button.PerformClick()
        Equal(New Size(410, 185), form.Size, "mini player")
    End Sub

    ' Job 9: Spende plays Test.wav from the working folder and the program goes on running.
    Public Shared Sub SpendePlaysTestWav()
        Dim form = StartForm()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Test.wav"), "Test.wav")
        form.Spende.PerformClick()
        Pump(1500)
        Check(form.Visible, "still running")
    End Sub

End Class
