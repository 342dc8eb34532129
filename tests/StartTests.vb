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
        form = StartAgain()
        Equal(2, form.ListView1.Items.Count, "items read back")
        Equal("http://127.0.0.1/eins", form.ListView1.Items(0).Text, "first name")
        Equal("http://127.0.0.1/eins", form.ListView1.Items(0).SubItems(1).Text, "first link")
        Equal("http://127.0.0.1/zwei", form.ListView1.Items(1).SubItems(1).Text, "second link")
    End Sub

    ' Job 6: selecting shows the link; double-click and Enter play it; Del removes it from the file.
    Public Shared Sub SelectPlayAndDeleteLinks()
        Dim form = StartForm("Eins;;Eins;;http://127.0.0.1/eins;;" & vbCrLf & "Zwei;;Zwei;;http://127.0.0.1/zwei;;" & vbCrLf)
        form.ListView1.Items(0).Selected = True
        Pump(50)
        Equal("http://127.0.0.1/eins", form.TextBox1.Text, "link shown")
        Raise(form.ListView1, "OnDoubleClick", EventArgs.Empty)
        Equal("http://127.0.0.1/eins", form.AxRadioPlayer1.URL, "double-click plays")
        Equal("Pause", form.Play_Stop_Musikplay.Text, "playing")
        form.ListView1.Items(0).Selected = False
        form.ListView1.Items(1).Selected = True
        Raise(form.ListView1, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Equal("http://127.0.0.1/zwei", form.AxRadioPlayer1.URL, "Enter plays")
        Equal("Zwei", form.Auslesen2.Text, "station name")
        Raise(form.ListView1, "OnKeyUp", New KeyEventArgs(Keys.Delete))
        Equal(1, form.ListView1.Items.Count, "item deleted")
        Check(Not IO.File.ReadAllText("WebradioS.cfg").Contains("zwei"), "deleted from WebradioS.cfg")
        form.ListView1.Items(0).Selected = True
        Raise(form.ListView1, "OnKeyUp", New KeyEventArgs(Keys.Delete))
        form = StartAgain()
        Equal(0, form.ListView1.Items.Count, "emptied playlist read back")
        Equal("WebradioS", form.Text, "title")
        Equal(New Size(410, 185), form.Size, "window size")
    End Sub

    ' Job 6: a link dragged onto the playlist is taken as a link, added as name and link, and saved.
    Public Shared Sub DraggedLinkIsAddedAndSaved()
        Dim form = StartForm()
        Dim drag As New DragEventArgs(New DataObject(DataFormats.Text, "http://127.0.0.1/drei"), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Raise(form.ListView1, "OnDragEnter", drag)
        Equal(DragDropEffects.Link, drag.Effect, "drag effect")
        Raise(form.ListView1, "OnDragDrop", drag)
        Equal("http://127.0.0.1/drei", form.ListView1.Items(0).Text, "name")
        Equal("http://127.0.0.1/drei", form.ListView1.Items(0).SubItems(1).Text, "link")
        Check(IO.File.ReadAllText("WebradioS.cfg").Contains("http://127.0.0.1/drei"), "saved in WebradioS.cfg")
    End Sub

End Class
