Class StartTests

    ' Job 1: the form opens compact and stopped, with the last stream and the saved playlist.
    Public Shared Sub StartRestoresStreamAndPlaylist()
        Dim form = StartForm("Teststation;;Teststation;;http://127.0.0.1/liste;;" & vbCrLf, "http://127.0.0.1/zuletzt")
        Equal("http://127.0.0.1/zuletzt", form.AxRadioPlayer1.URL, "player URL")
        Equal(1, form.ListView1.Items.Count, "playlist items")
        Equal("Teststation", form.ListView1.Items(0).Text, "station name")
        Equal("http://127.0.0.1/liste", form.ListView1.Items(0).SubItems(1).Text, "station link")
        Equal(New Size(410, 185), form.Size, "window size")
        Equal("Play", form.Play_Stop_Musikplay.Text, "play button")
        Equal(Color.Green, form.Play_Stop_Musikplay.BackColor, "play button colour")
        Equal(Color.Yellow, form.Auslesen1.ForeColor, "status colour")
        Pump(1500)
        Check(form.Visible, "the form keeps running while its timers tick")
    End Sub

    ' A missing WebradioS.cfg is created empty.
    Public Shared Sub StartCreatesMissingPlaylist()
        Dim form = StartForm()
        Check(IO.File.Exists("WebradioS.cfg"), "WebradioS.cfg created")
        Equal(0, form.ListView1.Items.Count, "playlist items")
    End Sub

End Class

Class PlaylistTests

    ' Job 6: links typed without http:// get it, by the button and by Enter; both are kept in
    ' WebradioS.cfg and read back by the next start.
    Public Shared Sub LinksAreAddedSavedAndReadBack()
        Dim form = StartForm()
        form.TextBox1.Text = "127.0.0.1/eins"
        form.Link_Hinzufügen.PerformClick()
        form.TextBox1.Text = "http://127.0.0.1/zwei"
        Raise(form.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Return))
        CloseForms()
        form = Global.WebradioS.My.MyProject.Forms.WebradioS
        form.Show()
        Pump(200)
        Equal(2, form.ListView1.Items.Count, "items read back")
        Equal("http://127.0.0.1/eins", form.ListView1.Items(0).Text, "first name")
        Equal("http://127.0.0.1/eins", form.ListView1.Items(0).SubItems(1).Text, "first link")
        Equal("http://127.0.0.1/zwei", form.ListView1.Items(1).SubItems(1).Text, "second link")
    End Sub

End Class
